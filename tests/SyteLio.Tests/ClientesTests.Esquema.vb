Imports System.Data.SqlClient

Partial Public Class ClientesTests

    <Fact>
    Public Sub Ticket_opened_for_the_selected_client_is_listed_in_the_client_tickets()
        AtrasDaLicenca()
        Dim codcli = ClienteCompleto()
        SelecionarCliente(codcli)
        Dim falhas As New List(Of String)
        Mensagens.Clear()
        ' A new ticket of the client (type CLIENTE) with the description and subtype the form fills in.
        Passos(falhas, Function() Comando(Of frmChamadosIncluir)("100160", Function() Formularios.frmChamadosIncluir),
               Sub(f) f.cmdConfirma.PerformClick())
        Dim chamados As DataTable = Nothing
        Passos(falhas, Function() Comando(Of frmChamados)("100150", Function() Formularios.frmChamados),
               Sub(f) chamados = f.tbChamados.Copy())
        ' The ticket goes again.
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("delete from ch_cabec where cod_cliente=@pcodcli", c)
            cmd.Parameters.AddWithValue("pcodcli", codcli)
            cmd.ExecuteNonQuery()
        End Using
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Dim linha = Assert.Single(chamados.Select("cod_cliente=" & codcli))
        Assert.Equal("CLIENTE", linha("tipo_descricao"))
        Assert.Equal("OUTROS", linha("subtipo_descricao"))
    End Sub

End Class
