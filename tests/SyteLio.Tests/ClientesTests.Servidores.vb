' Exercises the client record's address form against the lookup started by IniciarWebServices. The
' form first searches a CEP the service does not know, then a known CEP, and captures the fields
' that search filled. Finally it types the number, confirms and saves the record. The checks cover
' the not-found message, the five filled values and the one matching clientes_enderecos row.
Imports System.Data.SqlClient

Partial Public Class ClientesTests

    <Fact>
    Public Sub Client_address_form_fills_the_address_from_its_CEP_and_says_when_the_CEP_is_unknown()
        AtrasDaLicenca()
        IniciarWebServices()
        Dim codcli = ClienteCompleto()
        Dim falhas As New List(Of String)
        Dim lidos As String() = Nothing
        Mensagens.Clear()
        ' Incluir on the record's addresses: a CEP the service does not know, then the client's CEP, the number, confirmed.
        Dentro("frmEndereco") = {Sub(f As frmEndereco)
                                     f.txtCEP.Text = "99999-999"
                                     f.cmdBuscaCEP.PerformClick()
                                 End Sub,
                                 Sub(f As frmEndereco)
                                     f.txtCEP.Text = "30140-090"
                                     f.cmdBuscaCEP.PerformClick()
                                     ' Captured right after the lookup, before the number is typed
                                     ' and the form closes, since these controls are not read
                                     ' again later.
                                     lidos = {f.cmbTipoLogradouro.Text, f.txtLogradouro.Text, f.txtBairro.Text, f.txtCidade.Text, f.cmbEstado.EditValue}
                                     f.txtNumero.Text = "250"
                                     f.cmdConfirma.PerformClick()
                                 End Sub}
        Dim vistos = Passos(falhas, Function()
                                        stCliente.codcli = codcli
                                        stCliente.codtipo = 1
                                        stCliente.confirma = False
                                        stCliente.operacao = "A"
                                        stCliente.botaosalvar = True
                                        stCliente.sairdireto = False
                                        ' frmClientes is disposed before abrir_form opens it for
                                        ' the stCliente values set above.
                                        Formularios.frmClientes.Dispose()
                                        abrir_form(Formularios.frmClientes, False)
                                        Return Formularios.frmClientes
                                    End Function,
                            Sub(f) f.SimpleButton4.PerformClick(),
                            Sub(f) Clique(f.navSalvar))
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Contains("frmMensagem: CEP não encontrado.", Mensagens)
        Assert.Equal({"PRAÇA", "DAS HORTÊNSIAS", "SAVASSI", "BELO HORIZONTE", "MG"}, lidos)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            ' Every address column is matched in one count, so a row saved with any field
            ' different counts zero.
            Dim cmd As New SqlCommand("select count(*) from clientes_enderecos where codcli=@pcodcli and cep='30140-090' and tipologradouro='PRAÇA' and logradouro='DAS HORTÊNSIAS' and numero='250' and bairro='SAVASSI' and cidade='BELO HORIZONTE' and estado='MG'", c)
            cmd.Parameters.AddWithValue("pcodcli", codcli)
            Assert.Equal(1, cmd.ExecuteScalar())
        End Using
    End Sub

End Class
