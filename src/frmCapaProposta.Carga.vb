' Sets up the proposal cover form when it opens, using data that carrega_dataset puts into dsCapa.
' Load fills the tables, then sets which controls are shown or enabled from the line type in Ramo,
' the operation in VariaveisPublicas.stProposta and the user's rights. For new proposals ("N",
' "NA") it adds the proposal row with default values. For edits ("A") it works on the row that is
' already loaded. Shown runs after Load and moves focus to the first item.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraBars
Imports System.Text.RegularExpressions

Partial Public Class frmCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds CP_NOCLOSE_BUTTON to the window class style with Or, so the base form's other style
    ''' bits are kept.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmCapaProposta_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focuses the first row only when SegItem has rows, because an empty grid has no row 0.
        ' wn_font is set to 11 again after Load has set it.
        If dsCapa.Tables("SegItem").Rows.Count <> 0 Then
            GridView1.FocusedRowHandle = 0
        End If
        wn_font = 11

    End Sub

    Private Sub frmCapaProposta_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' wl_primeira stays True while the controls are filled and is reset at the end. This also
        ' happens when loading fails and the form has been disposed.
        wl_primeira = True

        wn_font = 11

        If Not carrega_dataset() Then
            Me.Dispose()
        Else

            ' Only line type 1 shows the import command. Type 4 also groups the grid by "ativo"
            ' and expands the groups. Other types ungroup and hide that column.
            If dsCapa.Tables("Ramo").Rows(0).Item("codigo_tipo") = 1 Then
                cmdImportar.Visibility = BarItemVisibility.Always
            Else
                cmdImportar.Visibility = BarItemVisibility.Never
            End If

            Select Case dsCapa.Tables("Ramo").Rows(0).Item("codigo_tipo")
                Case 4
                    GridView1.Columns("ativo").Group()
                    GridView1.Columns("ativo").Visible = True
                    GridView1.ExpandAllGroups()
                Case Else
                    GridView1.Columns("ativo").UnGroup()
                    GridView1.Columns("ativo").Visible = False
            End Select

            ' New proposals show today's date as the registration date. Edits show the stored
            ' dtcadastro.
            Select Case VariaveisPublicas.stProposta.operacao
                Case "N", "NA"
                    LabelControl3.Text = Format(Today, "d")
                Case "A"
                    LabelControl3.Text = Format(dsCapa.Tables("SegProposta").Rows(0).Item("dtcadastro"), "d")
            End Select
            LabelControl1.Text = VariaveisPublicas.stProposta.nomecliente

            ' A blocked proposal disables saving, importing and the header button of
            ' GroupControl18 together.
            cmdSalvarCapa.Enabled = Not VariaveisPublicas.stProposta.bloqueio

            cmdImportar.Enabled = Not VariaveisPublicas.stProposta.bloqueio
            GroupControl18.CustomHeaderButtons(0).Properties.Visible = Not VariaveisPublicas.stProposta.bloqueio

            Select Case VariaveisPublicas.stProposta.operacao
                Case "N", "NA"

                    ' Rows.Add() appends a blank row, and the block then writes to Rows(0). This
                    ' only works if carrega_dataset leaves SegProposta empty for new operations.
                    ' Each lookup table used below must also have at least one row.
                    dsCapa.Tables("SegProposta").Rows.Add()
                    With dsCapa.Tables("SegProposta").Rows(0)
                        .Item("chaveorigem") = 0
                        .Item("dtiniciovig") = Today
                        .Item("dtfinalvig") = Today.AddYears(1)
                        .Item("dtcadastro") = Today
                        .Item("dtemissao") = Today
                        .Item("cod_tipoproposta") = 1
                        .Item("cod_seguradora") = dsCapa.Tables("Seguradoras").Rows(0).Item("codigo")
                        ' If the lookup of the client's producer code in produtores returns 0, the
                        ' first listed producer is used. Otherwise the client's own producer code
                        ' is kept.
                        If Rotinas.find_dataset_int(dsCapa.Tables("produtores"), "codprod", "codprod", dsCapa.Tables("ProdutorCliente").Rows(0).Item("codprodutor")) = 0 Then
                            .Item("cod_produtor") = dsCapa.Tables("produtores").Rows(0).Item("codprod")
                        Else
                            .Item("cod_produtor") = dsCapa.Tables("ProdutorCliente").Rows(0).Item("codprodutor")
                        End If
                        .Item("cod_produto") = dsCapa.Tables("seguradora_produto").Rows(0).Item("codigo")
                        .Item("cod_grupo") = dsCapa.Tables("seg_grupo").Rows(0).Item("codigo")
                        .Item("descricaoseguro") = "ITEM(S) NÃO INFORMADO(S)"
                        .Item("cmp_endosso") = ""
                        .Item("renovar") = True
                        .Item("nproposta") = ""
                        .Item("napolice") = ""
                        .Item("nendosso") = ""
                        .Item("emitido") = False
                        .Item("bloqueio") = False
                        .Item("atual") = False
                        .Item("obs") = ""
                        .Item("gerarnome") = True
                        .Item("numeropasta") = ""

                        lblUsuario.Text = VariaveisPublicas.stUsuario.descricao
                    End With

                    ' "N" makes status 1 and marks the proposal as current. "NA" makes status 2
                    ' and leaves atual False.
                    Select Case VariaveisPublicas.stProposta.operacao
                        Case "N"
                            dsCapa.Tables("SegProposta").Rows(0).Item("cod_status") = 1
                            dsCapa.Tables("SegProposta").Rows(0).Item("atual") = True
                        Case "NA"
                            dsCapa.Tables("SegProposta").Rows(0).Item("cod_status") = 2
                            dsCapa.Tables("SegProposta").Rows(0).Item("atual") = False
                    End Select

                    botoes_item_enable(False)
                    cmdExtraCapa.Enabled = False
                    LookUpEdit5.Enabled = True
                    RichTextBox1.Text = ""
                    wc_obsaltera = ""

                Case "A"

                    ' Takes a copy of the proposal table as loaded, before the user edits it, and
                    ' keeps it in tbCapaCompara.
                    tbCapaCompara = dsCapa.Tables("SegProposta").Copy

                    botoes_item_enable(True)

                    cmdExtraCapa.Enabled = True

                    lblUsuario.Text = dsCapa.Tables("usuarios").Rows(0).Item("nome")

                    ' When the client's producer may be changed, only users with adm "S" can edit
                    ' the producer lookup. Otherwise it stays enabled for everyone.
                    If VariaveisPublicas.stCliente.alteraprodutor = True Then
                        If VariaveisPublicas.stUsuario.adm = "S" Then
                            LookUpEdit5.Enabled = True
                        Else
                            LookUpEdit5.Enabled = False
                        End If
                    Else
                        LookUpEdit5.Enabled = True
                    End If

                    cmbSeguradoraProduto.Refresh()

                    ' The stored observation fills the text box and is also kept in wc_obsaltera.
                    ' New proposals start both as empty strings.
                    RichTextBox1.Text = dsCapa.Tables("SegProposta").Rows(0).Item("obs")
                    wc_obsaltera = dsCapa.Tables("SegProposta").Rows(0).Item("obs")

            End Select

            VariaveisPublicas.stRamo.descricao = dsCapa.Tables("Ramo").Rows(0).Item("descricao")

            ' Only "N" takes the renewal flag from the line. "NA" keeps the default True set
            ' above.
            If VariaveisPublicas.stProposta.operacao = "N" Then
                dsCapa.Tables("SegProposta").Rows(0).Item("renovar") = dsCapa.Tables("Ramo").Rows(0).Item("renovar")
            End If

            ' Proposal types 3 and up show the endorsement frame after the combo is set for that
            ' type. A new proposal has type 1, so the frame stays hidden.
            If dsCapa.Tables("SegProposta").Rows(0).Item("cod_tipoproposta") >= 3 Then
                acertar_combo_endosso(dsCapa.Tables("SegProposta").Rows(0).Item("cod_tipoproposta"))
                fraEndosso.Visible = True
            Else
                fraEndosso.Visible = False
            End If

            ' When the description is generated, the memo is read-only and the header button
            ' offers manual typing. When it isn't, the button offers to generate it instead.
            If dsCapa.Tables("SegProposta").Rows(0).Item("gerarnome") = True Then
                MemoEdit2.Enabled = False
                fraDescricao.CustomHeaderButtons(0).Properties.Caption = "Digitar Descrição"
            Else
                MemoEdit2.Enabled = True
                fraDescricao.CustomHeaderButtons(0).Properties.Caption = "Gerar Descrição"
            End If

            Select Case VariaveisPublicas.stProposta.operacaodetalhe
                Case "E", "C"
                    LookUpEdit1.Enabled = False
                Case Else
                    LookUpEdit1.Enabled = True
            End Select

            If VariaveisPublicas.stProposta.nomeform = "frmProspeccao" Then
                LookUpEdit6.Enabled = False
            Else
                LookUpEdit6.Enabled = True
            End If

            ' The end-of-validity frame shows if the proposal renews. If it doesn't renew, the
            ' frame shows only when exibirfinalvigencia asks for it.
            If dsCapa.Tables("SegProposta").Rows(0).Item("renovar") = True Then
                fraFinalVigencia.Visible = True
            Else
                If VariaveisPublicas.stProposta.exibirfinalvigencia = True Then
                    fraFinalVigencia.Visible = True
                Else
                    fraFinalVigencia.Visible = False
                End If
            End If

            txtIntermedio.Text = dsCapa.Tables("ProdutorCliente").Rows(0).Item("intermedio")

            DateEdit1.Enabled = True
            DateEdit2.Enabled = True
            ' Validity dates are locked only when an existing proposal is edited with vigenciaadm
            ' set and the user's cod_tipo is not 1. In every other case both editors stay enabled.
            If VariaveisPublicas.stProposta.operacao = "A" Then
                If VariaveisPublicas.stProposta.vigenciaadm = True Then
                    If VariaveisPublicas.stUsuario.cod_tipo <> 1 Then
                        DateEdit1.Enabled = False
                        DateEdit2.Enabled = False
                    End If
                End If
            End If

        End If

        wl_primeira = False

    End Sub
End Class
