Imports System.Data.SqlClient

''' <summary>The print central's selections of policies, auto items and instalments mark their records and send them to it, or print letters (the clients' selection and the print central's envelopes and labels: ComunicacaoTests).</summary>
Public Class ImpressaoTests

    <Fact>
    Public Sub Print_central_selections_of_policies_items_and_instalments_send_and_print()
        ' The registers (among them the envelope the print central prints on), without their branch, and the policies.
        AtrasDaLicenca()
        CriarCadastros()
        ExcluirRamo()
        SegurosTests.PropostasComItens()
        ' The policy client's address, as the client's record saves it, and an open instalment due tomorrow on its last policy.
        Dim parcela As Object
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into clientes_enderecos (codcli,codtipoendereco,tipologradouro,logradouro,numero,complemento,endereco,bairro,cidade,estado,cep,padrao) " &
                                      "select codcli,1,'RUA','DOIS','20','','RUA DOIS, 20','CENTRO','CAMPINAS','SP','13000000',1 from clientes c where codigocliente='SEG001' and not exists (select chave from clientes_enderecos e where e.codcli=c.codcli)", c)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("insert into seg_parcelas (cod_proposta,cod_cabec,cod_formapagto,cod_status,nparcela,dtvencimento,valor,cod_pessoa,agencia,conta,cpfcnpj,ncartao,obscartao,validade) " &
                                 "select max(p.chave),0,(select min(codigo) from seg_formapag),1,1,@pvence,100,1,'','','','','','' from seg_proposta p inner join seg_pasta s on p.chavepasta=s.chave inner join clientes c on s.codcli=c.codcli " &
                                 "where c.codigocliente='SEG001'; select scope_identity()", c)
            cmd.Parameters.AddWithValue("pvence", Today.AddDays(1))
            parcela = cmd.ExecuteScalar()
        End Using
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As New List(Of String)
        ' The user confirms the sending.
        Dim sim = Function(x As Form)
                      If TypeOf x Is frmConfirma Then Clicar(DirectCast(x, frmConfirma).SimpleButton2)
                      Return Not TypeOf x Is frmConfirma
                  End Function
        Try
            For Each t In {Tuple.Create("300176", "frmImpCapaProposta"), Tuple.Create("300177", "frmImpItemAuto"), Tuple.Create("300178", "frmImpParcela")}
                Dim etiqueta = t.Item1
                ' The user filters as the records stand: no renewal period, any policy status, private persons' cars.
                vistos.AddRange(Abrindo(Sub() Comando(etiqueta), t.Item2, {"navFiltrar", "navMarcar", "navEnviar", "navCarta"}, falhas, mensagens,
                                        Sub(f)
                                            If TypeOf f Is frmImpCapaProposta Then DirectCast(f, frmImpCapaProposta).rVigencia.Checked = False
                                            If TypeOf f Is frmImpParcela Then DirectCast(f, frmImpParcela).rStatus.Checked = False
                                            If TypeOf f Is frmImpItemAuto Then
                                                DirectCast(f, frmImpItemAuto).rStatus.Checked = False
                                                DirectCast(f, frmImpItemAuto).rPessoa.Checked = True
                                            End If
                                        End Sub, agir:=sim))
            Next
        Finally
            ' The instalment goes again: it belongs to no launch of the policy's finance, which other tests open.
            Consultar("delete from seg_parcelas where codigo=@pcodigo", "pcodigo", parcela)
        End Try
        Dim faltam = {"frmMailRemetenteTexto"}.Where(Function(e) Not vistos.Contains(e)).ToList()
        ' Each selection sent its marked record and opened its letter.
        Assert.True(falhas.Count = 0 AndAlso faltam.Count = 0 AndAlso vistos.Where(Function(v) v = "frmMailRemetenteTexto").Count = 3 AndAlso mensagens.Where(Function(m) m.StartsWith("frmConfirma: Confirma envio de ")).Count = 3, "not opened: " & String.Join(", ", faltam) & vbLf & String.Join(vbLf, falhas) & vbLf & "seen: " & String.Join(", ", vistos) & vbLf & "messages: " & String.Join(" | ", mensagens))
    End Sub

End Class
