' Copies the claim process being edited on this form back into the in-memory sinistro table of the
' form that opened it, so that form's grid shows the changes. The caller is picked by the name in
' VariaveisPublicas.stSinistro.nomeform. The target row is either a new row appended to that table
' or the row selected in the caller's GridView1. Its fields are filled from this form's editors,
' from the first row of the local sinistro_processo table, and from totals returned by
' calcula_total. The row is then marked unchanged.
Partial Public Class frmSinistroProcesso
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The three numeric arguments are written only when inserting. The operation "I" means insert,
    ''' and any other value updates the selected row. A nomeform matching neither Case leaves every
    ''' table untouched, yet the result is still True.
    ''' </summary>
    Public Function acerta_dataset_pai(ByVal wn_codigoprocesso As Integer, ByVal wn_chaveproposta As Integer, ByVal wn_codigoitem As Integer, ByVal wc_operacao As String) As Boolean

        Dim wn_rowselecionada As Integer = 0

        Select Case VariaveisPublicas.stSinistro.nomeform
            Case "frmSinistrosCliente"
                ' On insert a blank row is appended and its index is the last one. For example, a
                ' table with 4 rows has 5 after Add, so the target index is 4.
                If wc_operacao = "I" Then
                    frmSinistrosCliente.tbSinistros.Rows.Add()
                    wn_rowselecionada = frmSinistrosCliente.tbSinistros.Rows.Count - 1
                Else
                    ' The value from Rotinas.wn_linhadev is used directly as an index into
                    ' tbSinistros.Rows. The grid's row position must therefore match the table's
                    ' row order.
                    wn_rowselecionada = Rotinas.wn_linhadev(frmSinistrosCliente.GridView1)
                End If


                Dim rw As DataRow = frmSinistrosCliente.tbSinistros.Rows(wn_rowselecionada)

                ' Key, policy and registration fields are filled only for a new row, so an edit
                ' keeps the ones already shown in the caller's grid.
                If wc_operacao = "I" Then


                    rw.Item("codigo") = wn_codigoprocesso
                    rw.Item("chaveproposta") = wn_chaveproposta
                    rw.Item("chaveitem") = wn_codigoitem

                    rw.Item("descricaoseguro") = LabelControl2.Text
                    rw.Item("dtiniciovig") = VariaveisPublicas.stPasta.dtiniciovig
                    rw.Item("dtfinalvig") = VariaveisPublicas.stPasta.dtfinalvig
                    rw.Item("napolice") = VariaveisPublicas.stPasta.napolice
                    rw.Item("ramo_descricao") = VariaveisPublicas.stPasta.ramo
                    rw.Item("seguradora_descricao") = VariaveisPublicas.stPasta.segurdora

                    rw.Item("produtor_descricao") = VariaveisPublicas.stPasta.produtor

                    ' Today carries the date with no time part.
                    rw.Item("dtcadastro") = Today

                    rw.Item("codigo_tipo") = VariaveisPublicas.stPasta.codtiporamo

                End If

                ' EditValue stores the lookup codes. The matching descriptions are copied
                ' separately from the Text of the same combos further down.
                rw.Item("cod_status") = cmbStatus.EditValue
                rw.Item("cod_natureza") = cmbNatureza.EditValue
                rw.Item("cod_guincho") = cmbGuincho.EditValue
                rw.Item("cod_culpa") = cmbResponsavel.EditValue

                ' Driver and workshop data come from row 0 of sinistro_processo, so that table
                ' must hold at least one row before this runs.
                rw.Item("informacondutor") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informacondutor")
                rw.Item("cod_relcondutor") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_relcondutor")
                rw.Item("cod_clicondutor") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_clicondutor")

                rw.Item("informaoficina") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informaoficina")
                rw.Item("cod_tipooficina") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_tipooficina")
                rw.Item("cod_clioficina") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_clioficina")


                ' The incident time is copied as the editor's text, not combined with dtSinistro.
                rw.Item("dtaviso") = dtAviso.DateTime
                rw.Item("dtsinistro") = dtSinistro.DateTime
                rw.Item("hrsinistro") = tieHoraSinistro.Text

                rw.Item("nbo") = Trim(txtnbo.Text)
                rw.Item("localbo") = Trim(txtlocalbo.Text)
                rw.Item("naviso") = Trim(txtnaviso.Text)
                rw.Item("nvistoria") = Trim(txtnvistoria.Text)

                rw.Item("localsinistro") = Trim(txtLocal.Text)
                rw.Item("descricao") = Trim(txtDescricao.Text)
                rw.Item("danos") = Trim(txtDanos.Text)
                rw.Item("motivorecusa") = Trim(txtMotivoRecusa.Text)

                rw.Item("obs") = Trim(txtObs.Text)

                ' Each total is computed by its own calcula_total call, with the column name
                ' passed as the key.
                rw.Item("vltotal") = calcula_total("vltotal")
                rw.Item("vlcoberto") = calcula_total("vlcoberto")
                rw.Item("vlfranquia") = calcula_total("vlfranquia")
                rw.Item("vlindenizado") = calcula_total("vlindenizado")
                rw.Item("vlparticular") = calcula_total("vlparticular")
                rw.Item("vlterceiros") = calcula_total("vlterceiros")

                rw.Item("natureza_descricao") = cmbNatureza.Text
                rw.Item("status_descricao") = cmbStatus.Text

                rw.Item("advogado") = txtAdvogado.Text
                rw.Item("reclamante") = txtReclamante.Text
                rw.Item("valoracao") = calValorAcao.Value

                ' AcceptChanges leaves the row in the Unchanged state. A new row therefore does
                ' not stay Added, and a later DataAdapter.Update over this table would not write
                ' either kind of row.
                rw.AcceptChanges()

            ' This branch has no insert path. Even with operation "I", it overwrites the row
            ' selected in frmSinistroAcompanhamento.GridView1, and the key and policy fields are
            ' never set.
            Case "frmSinistroAcompanhamento"

                wn_rowselecionada = Rotinas.wn_linhadev(frmSinistroAcompanhamento.GridView1)

                Dim rw As DataRow = frmSinistroAcompanhamento.tbSinistros.Rows(wn_rowselecionada)
                rw.Item("cod_status") = cmbStatus.EditValue
                rw.Item("cod_natureza") = cmbNatureza.EditValue
                rw.Item("cod_guincho") = cmbGuincho.EditValue
                rw.Item("cod_culpa") = cmbResponsavel.EditValue

                rw.Item("informacondutor") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informacondutor")
                rw.Item("cod_relcondutor") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_relcondutor")
                rw.Item("cod_clicondutor") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_clicondutor")

                rw.Item("informaoficina") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informaoficina")
                rw.Item("cod_tipooficina") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_tipooficina")
                rw.Item("cod_clioficina") = dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("cod_clioficina")

                rw.Item("dtaviso") = dtAviso.DateTime
                rw.Item("dtsinistro") = dtSinistro.DateTime
                rw.Item("hrsinistro") = tieHoraSinistro.Text

                rw.Item("nbo") = Trim(txtnbo.Text)
                rw.Item("localbo") = Trim(txtlocalbo.Text)
                rw.Item("naviso") = Trim(txtnaviso.Text)
                rw.Item("nvistoria") = Trim(txtnvistoria.Text)

                rw.Item("localsinistro") = Trim(txtLocal.Text)
                rw.Item("descricao") = Trim(txtDescricao.Text)
                rw.Item("danos") = Trim(txtDanos.Text)
                rw.Item("motivorecusa") = Trim(txtMotivoRecusa.Text)

                rw.Item("obs") = Trim(txtObs.Text)

                rw.Item("vltotal") = calcula_total("vltotal")
                rw.Item("vlcoberto") = calcula_total("vlcoberto")
                rw.Item("vlfranquia") = calcula_total("vlfranquia")
                rw.Item("vlindenizado") = calcula_total("vlindenizado")
                rw.Item("vlparticular") = calcula_total("vlparticular")
                rw.Item("vlterceiros") = calcula_total("vlterceiros")

                rw.Item("natureza_descricao") = cmbNatureza.Text
                rw.Item("status_descricao") = cmbStatus.Text

                rw.Item("advogado") = txtAdvogado.Text
                rw.Item("reclamante") = txtReclamante.Text
                rw.Item("valoracao") = calValorAcao.Value

                ' As in the other branch, accepting changes keeps the caller's table free of
                ' pending edits after the copy.
                rw.AcceptChanges()

        End Select

        ' The result is True on every path, including an unmatched nomeform.
        Return True

    End Function
    Public Function consiste_campos() As Boolean

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form without calling consiste_campos or acerta_dataset_pai, so the
        ' caller's table is left as it was.
        Me.Dispose()
    End Sub
End Class
