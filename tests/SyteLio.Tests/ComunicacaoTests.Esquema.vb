Imports System.Data.SqlClient

Partial Public Class ComunicacaoTests

    <Fact>
    Public Sub New_envelope_is_made_the_default_and_the_former_default_made_it_again()
        AtrasDaLicenca()
        CriarCadastros()
        ' The envelopes need no branch: it goes again.
        ExcluirRamo()
        Dim falhas As New List(Of String)
        Mensagens.Clear()
        Dentro("frmEnvelopesManutencao") = {Sub(f)
                                                Dim m = DirectCast(f, frmEnvelopesManutencao)
                                                m.txtDescricao.Text = "ENVELOPE DO ESQUEMA"
                                                m.spLargura.Value = 230
                                                m.spAltura.Value = 115
                                                m.cmdConfirma.PerformClick()
                                            End Sub}
        Passos(falhas, Function() Comando(Of frmEnvelopes)("300180", Function() Formularios.frmEnvelopes), Sub(f) Clique(f.navIncluir))
        ' On the screen opened again: the new envelope made the default, then the one before it.
        Dim padroes As New List(Of Object)
        Passos(falhas, Function() Comando(Of frmEnvelopes)("300180", Function() Formularios.frmEnvelopes),
               Sub(f)
                   For Each envelope In {"ENVELOPE DO ESQUEMA", "ENVELOPE DA FAIXA"}
                       Dentro("frmConfirma") = {Sub(c) DirectCast(c, frmConfirma).SimpleButton2.PerformClick()}
                       PagarTests.Focar(f.GridView1, f.tbEnvelope, "descricao", envelope)
                       Clique(f.navPadrao)
                       Using c As New SqlConnection(wc_cnDireta)
                           c.Open()
                           padroes.Add(New SqlCommand("select descricao from envelope where padrao=1", c).ExecuteScalar())
                       End Using
                   Next
               End Sub)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Equal(New Object() {"ENVELOPE DO ESQUEMA", "ENVELOPE DA FAIXA"}, padroes)
    End Sub

End Class
