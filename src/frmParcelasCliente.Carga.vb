' Loading the form fetches its lookup tables from the server in one batch, binds them to the
' form's binding sources, and restores the grid layout. It then sets the producer filter and the
' command buttons according to the user's type. carrega_dataset builds a list of table requests
' and sends it to a local service object or to a web service client, depending on wc_tipoacesso.
' Load disposes the form when that load fails, so dsTabelas must be filled before the layout,
' AcceptChanges and combo setup run.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data

Partial Public Class frmParcelasCliente
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub frmParcelasCliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' On failure, carrega_dataset has already shown the error, so the form is disposed instead
        ' of shown.
        If carrega_dataset() = False Then
            Me.Dispose()

        Else

            carregar_layout_grid(GridView1, Me.Name)

            ' This marks the freshly loaded rows as unchanged, so later change tracking starts
            ' from the server data rather than treating every row as added.
            dsTabelas.AcceptChanges()
            inicializa_combos()

            ' A type 3 user is locked to their own producer: the radio is checked and both it and
            ' the combo become read-only with stUsuario.cod_produtor preset.
            If stUsuario.cod_tipo = 3 Then 'produtor
                rProdutor.Checked = True

                cProdutor.Enabled = True
                rProdutor.ReadOnly = True
                cProdutor.ReadOnly = True
                cProdutor.EditValue = stUsuario.cod_produtor
            Else
                rProdutor.ReadOnly = False
                cProdutor.ReadOnly = False
            End If

            ' Type 1 users get all three buttons outright; every other type goes through the
            ' access table check.
            If stUsuario.cod_tipo = 1 Then

                cmdClientes.Enabled = True
                cmdChamadosCliente.Enabled = True
                cmdIncluirChamado.Enabled = True
            Else
                verificar_acessos()
            End If


        End If
    End Sub
    ''' <summary>
    ''' All three buttons are disabled first, then each one is enabled only if some row of the
    ''' access table has its code, so repeated rows are harmless and the result is always True.
    ''' </summary>
    Public Function verificar_acessos() As Boolean

        cmdClientes.Enabled = False
        cmdChamadosCliente.Enabled = False
        cmdIncluirChamado.Enabled = False


        For i As Integer = 0 To frmInicial.dsAcesso.Tables("acesso_usuario_principal").Rows.Count - 1

            If frmInicial.dsAcesso.Tables("acesso_usuario_principal").Rows(i)("cod_principal") = "100100" Then
                cmdClientes.Enabled = True
            End If
            If frmInicial.dsAcesso.Tables("acesso_usuario_principal").Rows(i)("cod_principal") = "100150" Then
                cmdChamadosCliente.Enabled = True
            End If
            If frmInicial.dsAcesso.Tables("acesso_usuario_principal").Rows(i)("cod_principal") = "100160" Then
                cmdIncluirChamado.Enabled = True
            End If

        Next
        Return True
    End Function

    Private Sub fraPeriodo_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(dtInicioVenc, dtFinalVenc)
    End Sub

    ''' <summary>
    ''' Each inserir_pedido_select call adds one request row naming the table, the name of the
    ''' result table, the columns ("*" for all) and the ordering column.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        Dim ds_ As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(ds_, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        inserir_pedido_select(ds_, "com_status", "com_status", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")

        inserir_pedido_select(ds_, "seg_formapag", "seg_formapag", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "a_banco", "a_banco", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "a_bandeiracartao", "a_bandeiracartao", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(ds_, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")



        ' Old tables and tbMala are cleared before the call, so a failed load leaves no stale
        ' lookup data behind.
        dsTabelas.Tables.Clear()
        tbMala.Clear()

        Try

            exibir_aguardando()
            ' "D" routes the request through webservicelocal, while any other value builds a web
            ' service client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, ds_)
            Else
                Dim wsServico As New webSyteLio.ServiceSoapClient
                wsServico = criar_obj_web(0)

                dsTabelas = wsServico.carrega_lista_tabelas(wc_wregcliente, ds_)
            End If
            fechar_aguardando()

            ' A reply with no tables is treated as a server failure and reported with a fixed
            ' message.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")


                Return False

            End If


            ' Each binding source finds its table by name, so these names must match the result
            ' names requested above.
            AtipoclienteBindingSource.DataSource = dsTabelas.Tables("a_tipocliente")
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            ComstatusBindingSource.DataSource = dsTabelas.Tables("com_status")
            ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")

            SegformapagBindingSource.DataSource = dsTabelas.Tables("seg_formapag")
            SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")
            AbancoBindingSource.DataSource = dsTabelas.Tables("a_banco")
            AbandeiracartaoBindingSource.DataSource = dsTabelas.Tables("a_bandeiracartao")

            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")
            AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")
            Return True

        Catch ex As Exception
            ' Any exception during loading is shown to the user, and False makes Load dispose the
            ' form.
            erro_comum(ex.Message)
            Return False
        End Try


    End Function


    ''' <summary>
    ''' The button reloads the recipient list through carrega_destinatarios.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        carrega_destinatarios()

    End Sub
End Class
