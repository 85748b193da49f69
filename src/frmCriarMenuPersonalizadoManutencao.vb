Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar
Public Class frmCriarMenuPersonalizadoManutencao
    Dim tbOpcoes As New DataTable
    Dim tbConfigurado As New DataTable
    Dim tbProvOpcoes As New DataTable
    Dim tbProvOpcoesOrdenado As New DataTable("opcoes")
    Dim wn_codmenu As Integer

    ''' <summary>
    ''' For an insert (wc_operacao "I") the menu starts with code 0 and an empty name; otherwise the
    ''' code and name come from the row of frmCriarMenuPersonalizado.tbMenu chosen by wn_linhadev.
    ''' If loading fails, the form is disposed straight away.
    ''' </summary>
    Private Sub frmCriarMenuPersonalizadoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If wc_operacao = "I" Then
            wn_codmenu = 0
            txtNome.Text = ""
        Else
            With frmCriarMenuPersonalizado.tbMenu.Rows(wn_linhadev(frmCriarMenuPersonalizado.GridView1))
                wn_codmenu = .Item("codigo")
                txtNome.Text = .Item("descricao")
            End With
        End If
        If Not carrega_datasets() Then
            Me.Dispose()
        End If
        GridView1.OptionsFind.AlwaysVisible = True
    End Sub

    ''' <summary>
    ''' Fetches all routines and this menu's saved items, either through webservicelocal when
    ''' wc_tipoacesso is "D" or through a SOAP client otherwise. It then drops every routine with
    ''' codigo 40 or lower, binds the rest to the grid and applies any saved selection. It returns
    ''' False after showing an error.
    ''' </summary>
    Function carrega_datasets() As Boolean
        tbOpcoes.Rows.Clear()
        tbConfigurado.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' The extra columns permitir (a bit set to 0) and ordem (an int set to 0) give the
                ' grid's check column and the ordering logic a field on every row before any
                ' selection is applied.
                tbOpcoes = webservicelocal.carrega_cadastro_padrao_campos(wc_wregcliente, "acesso_principal", "codigo,descricao,cast(0 as bit) as permitir,cast(0 as int) as ordem", "codigo", "")
                tbConfigurado = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "acesso_personalizado_item", "codigo", "cod_menu", wn_codmenu)
            Else
                Dim objweb As New webSyteLio.ServiceSoapClient
                objweb = criar_obj_web(0)
                tbOpcoes = objweb.carrega_cadastro_padrao_campos(wc_wregcliente, "acesso_principal", "codigo,descricao,cast(0 as bit) as permitir,cast(0 as int) as ordem", "codigo", "")
                tbConfigurado = objweb.carrega_cadastro_padrao_int(wc_wregcliente, "acesso_personalizado_item", "codigo", "cod_menu", wn_codmenu)
            End If
            fechar_aguardando()

            If tb_Vazia(tbOpcoes) Or tb_Vazia(tbConfigurado) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The loop runs from the end so that rows not yet visited keep their indexes even if
            ' Delete removes a row at once. AcceptChanges then takes out the rows that were only
            ' marked as deleted.
            For j = tbOpcoes.Rows.Count - 1 To 0 Step -1
                If tbOpcoes.Rows(j).Item("codigo") <= 40 Then
                    tbOpcoes.Rows(j).Delete()
                End If
            Next
            tbOpcoes.AcceptChanges()

            AcessoprincipalBindingSource.DataSource = tbOpcoes
            ' A nonzero row count converts to True here.
            If tbConfigurado.Rows.Count Then
                preencher_configurado()
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' For each saved item, ticks the routine whose codigo equals cod_acessoprincipal and copies
    ''' cod_ordem into ordem. Saved items whose routine was filtered out match no row and are
    ''' ignored.
    ''' </summary>
    Function preencher_configurado() As Boolean
        Dim i, j As Integer
        For i = 0 To tbConfigurado.Rows.Count - 1
            With tbConfigurado.Rows(i)
                For j = 0 To tbOpcoes.Rows.Count - 1
                    If .Item("cod_acessoprincipal") = tbOpcoes.Rows(j).Item("codigo") Then
                        tbOpcoes.Rows(j).Item("permitir") = True
                        tbOpcoes.Rows(j).Item("ordem") = .Item("cod_ordem")
                    End If
                Next
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' The steps run in this order: trim and require a name, check the 1 to 15 selection count,
    ''' confirm, build tbProvOpcoesOrdenado, then save. vf becomes False only when the call throws;
    ''' a failure the server reports comes back in row 0 as vf and mensagem.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        txtNome.Text = Trim(txtNome.Text)
        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do menu para salvar.")
            Exit Sub
        End If
        If Not contar_mensagens() Then Exit Sub

        Dim vf As Boolean = True
        If Not confirma("Salvar", "Deseja salvar o menu personalizado ?", True) Then Exit Sub

        criar_prov_opcoes()

        Dim tb As New DataTable
        Dim index As Integer
        Dim cod As Integer
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmMenuPersonalizado_Salvar(wc_wregcliente, wn_codmenu, txtNome.Text, tbProvOpcoesOrdenado)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objweb As New webSyteLio.ServiceSoapClient
                objweb = criar_obj_web(0)
                tb = objweb.frmMenuPersonalizado_Salvar(wc_wregcliente, wn_codmenu, txtNome.Text, tbProvOpcoesOrdenado)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If tb.Rows(0).Item("vf") = False Then
                erro_comum(tb.Rows(0).Item("mensagem"))
            Else
                ' For a new menu, a row is appended to the list and given the codigo returned by
                ' the server. For an edit, the selected row is updated under the existing code.
                If wn_codmenu = 0 Then
                    frmCriarMenuPersonalizado.tbMenu.Rows.Add()
                    index = frmCriarMenuPersonalizado.tbMenu.Rows.Count - 1
                    cod = tb.Rows(0).Item("codigo")
                Else
                    index = wn_linhadev(frmCriarMenuPersonalizado.GridView1)
                    cod = wn_codmenu
                End If
                With frmCriarMenuPersonalizado.tbMenu.Rows(index)
                    .Item("codigo") = cod
                    .Item("descricao") = txtNome.Text
                    .Item("padrao") = False
                End With
                ' AcceptChanges leaves the list's table with no pending row changes after this
                ' local update.
                frmCriarMenuPersonalizado.tbMenu.AcceptChanges()
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' EndEdit first commits any pending grid edit, so a checkbox the user has just ticked is
    ''' counted. The method returns False, with a message, unless between 1 and 15 routines are
    ''' ticked.
    ''' </summary>
    Function contar_mensagens() As Boolean
        AcessoprincipalBindingSource.EndEdit()

        Dim i As Integer
        Dim cont As Integer = 0
        For i = 0 To tbOpcoes.Rows.Count - 1
            With tbOpcoes.Rows(i)
                If .Item("permitir") = True Then
                    cont += 1
                End If
            End With
        Next

        If cont = 0 Then
            mensagem("Atenção!", "Selecione pelo menos uma opção para o menu personalizado.")
            Return False
        End If

        If cont > 15 Then
            mensagem("Atenção!", "Só podem ser adicionadas 15 opções para o menu personalizado")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' The tables are form fields that are reused on every save, so their columns are created only
    ''' once and their rows are cleared on each call. Ticked routines with an ordem from 1 to 15 go
    ''' first, in ascending ordem. Ticked routines with ordem 0 follow in grid order, numbered from
    ''' 20 upward. Then every row is renumbered from 1. For example, A with ordem 3, B with 0, C
    ''' with 1 and D with 0 give C(1), A(3), B(20), D(21), which become C=1, A=2, B=3, D=4.
    ''' </summary>
    Function criar_prov_opcoes() As Boolean
        If tbProvOpcoes.Columns.Count = 0 Then
            tbProvOpcoes.Columns.Add("codigo", GetType(Integer))
            tbProvOpcoes.Columns.Add("ordem", GetType(Integer))
        End If
        tbProvOpcoes.Rows.Clear()

        If tbProvOpcoesOrdenado.Columns.Count = 0 Then
            tbProvOpcoesOrdenado.Columns.Add("codigo", GetType(Integer))
            tbProvOpcoesOrdenado.Columns.Add("ordem", GetType(Integer))
        End If
        tbProvOpcoesOrdenado.Rows.Clear()

        Dim i, j, k As Integer
        For i = 0 To tbOpcoes.Rows.Count - 1
            With tbOpcoes.Rows(i)
                If .Item("permitir") = True Then
                    tbProvOpcoes.Rows.Add()
                    tbProvOpcoes.Rows(tbProvOpcoes.Rows.Count - 1).Item("codigo") = .Item("codigo")
                    tbProvOpcoes.Rows(tbProvOpcoes.Rows.Count - 1).Item("ordem") = .Item("ordem")
                End If
            End With
        Next

        ' Routines that share the same ordem are added in grid order within that pass.
        For j = 1 To 15
            For i = 0 To tbOpcoes.Rows.Count - 1
                With tbOpcoes.Rows(i)
                    If .Item("ordem") = j And .Item("permitir") = True Then
                        incluir_opcao_prov_ordenado(.Item("codigo"), .Item("ordem"))
                    End If
                End With
            Next
        Next
        k = 20
        For i = 0 To tbOpcoes.Rows.Count - 1
            With tbOpcoes.Rows(i)
                If .Item("permitir") = True And .Item("ordem") = 0 Then
                    incluir_opcao_prov_ordenado(.Item("codigo"), k)
                    k += 1
                End If
            End With
        Next

        ' This renumbering gives the saved order a contiguous range starting at 1, whatever values
        ' the user typed.
        j = 1
        For i = 0 To tbProvOpcoesOrdenado.Rows.Count - 1
            With tbProvOpcoesOrdenado.Rows(i)
                .Item("ordem") = j
                j += 1
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Appends one row to tbProvOpcoesOrdenado and always returns True.
    ''' </summary>
    Function incluir_opcao_prov_ordenado(wn_codigo As Integer, wn_ordem As Integer) As Boolean
        tbProvOpcoesOrdenado.Rows.Add()
        tbProvOpcoesOrdenado.Rows(tbProvOpcoesOrdenado.Rows.Count - 1).Item("codigo") = wn_codigo
        tbProvOpcoesOrdenado.Rows(tbProvOpcoesOrdenado.Rows.Count - 1).Item("ordem") = wn_ordem
        Return True
    End Function

    ''' <summary>
    ''' The form closes without saving, but only after the user confirms.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        If Not confirma("Sair", "Deseja sair sem salvar ?", True) Then Exit Sub
        Me.Dispose()
    End Sub
End Class
