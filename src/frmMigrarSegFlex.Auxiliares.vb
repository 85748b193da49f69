Partial Public Class frmMigrarSegFlex
    Inherits DevExpress.XtraEditors.XtraForm

    Function Discriptografa_Senha_SegFlex(ByVal wc_senha As String, ByVal wn_codusuario As Integer) As String
        Dim wn_senha As Long
        wn_senha = Val(wc_senha)
        Discriptografa_Senha_SegFlex = (((wn_senha / 8) - 320) / 4 - 1500) / wn_codusuario
    End Function
    Function email_valido(ByVal wc_email As String) As Boolean
        email_valido = False
        If RotinasImportacao.verificar_texto_existe_string(wc_email, "@") Then : email_valido = True : End If
    End Function
    Function retorna_velhonovo_item(ByVal wn_codigovelho As Integer, ByVal tbBusca As DataTable) As Integer
        retorna_velhonovo_item = 0
        Dim i As Integer
        For i = 0 To tbBusca.Rows.Count - 1
            With tbBusca.Rows(i)
                If .Item("codigovelho") = wn_codigovelho Then
                    retorna_velhonovo_item = .Item("codigonovo")
                    Exit For
                End If
            End With
        Next
    End Function
    Function dtValida(ByVal wd_data As Object) As Object
        dtValida = DBNull.Value
        If IsDBNull(wd_data) Then : dtValida = DBNull.Value : Else
            If IsDate(wd_data) Then
                If wd_data < CDate("01/01/1900") Then
                    dtValida = CDate("01/01/1900")
                Else
                    If wd_data > CDate("01/01/2079") Then
                        dtValida = CDate("01/01/2079")
                    Else
                        dtValida = wd_data
                    End If
                End If
            Else
                dtValida = DBNull.Value
            End If
        End If
    End Function
    Function stValido(ByVal wc_string As Object) As Object
        stValido = ""
        If Not IsDBNull(wc_string) Then
            stValido = Trim(wc_string)
        End If
    End Function
    Function vlValido10_2(ByVal wn_valor As Double) As Decimal
        If wn_valor > 9999999.99 Then
            vlValido10_2 = 0
        Else
            If wn_valor < -999999.99 Then
                vlValido10_2 = 0
            Else
                vlValido10_2 = wn_valor
            End If
        End If
    End Function
    Function retorna_ecivil(ByVal wn_codantigo As Object) As Integer
        retorna_ecivil = 1
        If Not IsDBNull(wn_codantigo) Then
            Select Case wn_codantigo
                Case 1 : retorna_ecivil = 2
                Case 2 : retorna_ecivil = 3
                Case 3 : retorna_ecivil = 5
                Case 4 : retorna_ecivil = 6
                Case 5 : retorna_ecivil = 4
                Case 6 : retorna_ecivil = 8
                Case 7 : retorna_ecivil = 7
            End Select
        End If
    End Function
    Function colocar_chavenetcobertura(ByVal wn_ramo As Integer, ByVal wn_chaveitem As Integer, ByVal wn_chavenet As Integer) As Boolean
        Dim i As Integer
        For i = 0 To ds.Tables("seg_itenscobertura").Rows.Count - 1
            With ds.Tables("seg_itenscobertura").Rows(i)
                If .Item("codramo") = wn_ramo And .Item("chaveitem") = wn_chaveitem Then : .Item("chavenet") = wn_chavenet : End If
            End With
        Next
        Return True
    End Function
    Public Function busca_produto(ByVal wn_ramo As Integer, ByVal wm_seguradora As Integer) As Integer
        busca_produto = 0
        Dim i As Integer
        For i = 0 To tbProdutosCadastrados.Rows.Count - 1
            With tbProdutosCadastrados.Rows(i)
                If .Item("cod_ramo") = wn_ramo And .Item("cod_seguradora") = wm_seguradora Then
                    busca_produto = .Item("codigo")
                    Exit For
                End If
            End With
        Next
    End Function
    Function percentual_total(ByVal wn_linha As Integer) As Boolean
        With DsManutencao.migrar.Rows(wn_linha)
            .Item("migrado") = 100
        End With
        Return True
    End Function

    Function nome_seguro(ByVal tb As DataTable) As String
        Dim i, wn_itens_ativo, wn_itens_inativo, wn_linha_ativo, wn_linha_inativo As Integer
        wn_itens_ativo = 0 : wn_itens_inativo = 0
        For i = 0 To tb.Rows.Count - 1
            If tb.Rows(i).Item("ativo") Then
                wn_itens_ativo = wn_itens_ativo + 1 : wn_linha_ativo = i
            Else
                wn_itens_inativo = wn_itens_inativo + 1 : wn_linha_inativo = i
            End If
        Next
        Dim wc_ativo, wc_inativa, wc_return As String
        wc_ativo = ""
        wc_inativa = ""
        wc_return = ""
        If wn_itens_ativo = 0 And wn_itens_inativo = 0 Then
            wc_return = "ITEM(S) NÃO INFORMADO(S)"
            Return wc_return
        End If
        If wn_itens_ativo <> 0 Then
            If wn_itens_ativo = 1 Then
                wc_ativo = tb.Rows(wn_linha_ativo).Item("descricaoseguro")
            Else
                wc_ativo = wn_itens_ativo & " ITENS ATIVOS"
            End If
        End If
        If wn_itens_inativo <> 0 Then
            If wn_itens_inativo = 1 Then
                wc_inativa = tb.Rows(wn_linha_inativo).Item("descricaoseguro")
            Else
                wc_inativa = wn_itens_inativo & " ITENS INATIVOS"
            End If
        End If
        If wc_ativo <> "" And wc_inativa <> "" Then
            wc_return = wc_ativo & " / " & wc_inativa
        Else
            If wc_ativo <> "" Then
                wc_return = wc_ativo
            Else
                wc_return = wc_inativa
            End If
        End If
        Return wc_return
    End Function
End Class
