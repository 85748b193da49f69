' Loads the lookup tables a recipient filter screen needs, binds them to the form's combo data
' sources, and checks the filter choices before recipients are loaded. On load, carrega_dataset
' fetches every table in one server request. If that fails, the form is disposed. Otherwise the
' saved grid layout is restored and the combos are initialized. The filter link validates the
' extra-field options and then calls carrega_destinatarios, which relies on the tables already
' loaded into dsTabelas.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Columns
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Blending
Imports DevExpress.XtraEditors.Controls
Partial Public Class frmMailCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The order matters: combos are initialized only after the binding sources point at the loaded
    ''' tables.
    ''' </summary>
    Private Sub frmMailCapaProposta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            ' Exit Sub stops the rest of the load from running against an empty dataset.
            Me.Dispose()
            Exit Sub
        End If
        carregar_layout_grid(Me.GridView1, Me.Name)

        ' Marks every loaded row as Unchanged, so later edits are the only changes the dataset
        ' records.
        dsTabelas.AcceptChanges()
        inicializa_combos()

    End Sub
    Private Sub fraPeriodo_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(Me.dtInicioVig, Me.dtFinalVig)
    End Sub
    Private Sub GroupControl2_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        aciona_data_completa(Me.dtInicioEmissao, Me.dtFinalEmissao)
    End Sub
    ''' <summary>
    ''' Queues one select request per lookup table (name, source, columns, sort column) and sends
    ''' them all in a single call. Returns True only when no exception occurs and the server returns
    ''' at least one table.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim wf As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(wf, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(wf, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(wf, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(wf, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        inserir_pedido_select(wf, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(wf, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(wf, "a_camposcapa", "a_camposcapa", "*", "", 0, "", 0, "ordem")
        inserir_pedido_select(wf, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(wf, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(wf, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo")

        inserir_pedido_select(wf, "a_statuscliente", "a_statuscliente", "*", "", 0, "", 0, "codigo")

        ' Existing tables and tbMala rows are cleared first, so a failed reload leaves no stale
        ' data behind.
        dsTabelas.Tables.Clear()
        Me.tbMala.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls the local service object; any other value uses the web client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, wf)
            Else
                Dim dd As New webSyteLio.ServiceSoapClient
                dd = criar_obj_web(0)
                dsTabelas = dd.carrega_lista_tabelas(wc_wregcliente, wf)
            End If
            fechar_aguardando()
            ' An empty result counts as a failure even when no exception was raised.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Each binding source is matched to its table by the name given when the request was
            ' queued.
            AtipoclienteBindingSource.DataSource = dsTabelas.Tables("a_tipocliente")
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")
            ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
            AcamposcapaBindingSource.DataSource = dsTabelas.Tables("a_camposcapa")
            AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")
            AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")

            SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")

            AstatusclienteBindingSource.DataSource = dsTabelas.Tables("a_statuscliente")

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navFiltrar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        ' The extra-field checks apply only while rExtra is enabled; otherwise the filter goes
        ' straight to loading recipients.
        If rExtra.Enabled Then
            If rRamo.Checked And rExtra.Checked Then

                If cCampos.ItemIndex < 0 Then
                    mensagem("Atenção!", "Selecione o Campo Extra.")
                    Exit Sub
                End If
                ' Uses the combo's item index as a row index into a_camposcapa, which is sorted by
                ' ordem. For example, index 2 reads row 2's codramo, and that value must equal the
                ' selected ramo.
                If cRamo.EditValue <> dsTabelas.Tables("a_camposcapa").Rows(cCampos.ItemIndex)("codramo") Then
                    mensagem("Atenção!", "O Campo Extra " & cCampos.Text & " não pertence ao ramo " & cRamo.Text & ".")
                    Exit Sub
                End If
            End If
            If rExtra.Checked Then
                If fraCampoTexto.Visible = True Then
                    ' The trimmed text is written back into the editor, so a value made only of
                    ' spaces is treated as empty.
                    Me.tCampos.Text = Trim(tCampos.Text)
                    If Me.tCampos.Text = "" Then
                        mensagem("Atenção!", "Informe o conteúdo para o Campo Extra.")
                        Exit Sub
                    End If
                End If
            End If
        End If
        ' Reached only when every enabled check passes.
        carrega_destinatarios()

    End Sub


End Class
