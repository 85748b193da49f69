' Loads one auto insurance item, its child tables and its lookup lists into dsSeguro and binds
' them to the form's controls. Load calls carrega_datasets first; if that returns False the form
' disposes itself. Otherwise it prepares the grid layout, seeds default rows when stItem.chaveitem
' is 0, builds the profile display, and then passes each of the seven item tables through
' criar_tabela and transfere_dados_tb against dsCompara. Shown runs after Load and puts focus on
' SpinEdit1.
Imports DevExpress.XtraEditors
Imports Google.Apis.Drive.v3.Data
Imports SyteLio.webSyteLio
Imports System.Data.SqlClient

Partial Public Class frmAuto
    Inherits DevExpress.XtraEditors.XtraForm

   ''' <summary>
   ''' Starts from the base parameters and ORs in the CP_NOCLOSE_BUTTON flag, so every other class
   ''' style bit is kept.
   ''' </summary>
   Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
      Get
         Dim ResultParam As CreateParams = MyBase.CreateParams
         ResultParam.ClassStyle = ResultParam.ClassStyle Or CP_NOCLOSE_BUTTON
         Return ResultParam
      End Get
   End Property

   ''' <summary>
   ''' wn_font is set to 11 in Load and again here, once the form is visible.
   ''' </summary>
   Private Sub frmAuto_Shown(sender As Object, e As EventArgs) Handles Me.Shown
      SpinEdit1.Focus()
      wn_font = 11
   End Sub

   Private Sub frmAuto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
      wn_font = 11
      ' When stRegiao.codigo is 2, the plate mask is removed, the plate and FIPE field lengths
      ' change, and two frame captions are relabelled.
      If stRegiao.codigo = 2 Then
         calFIPE.Properties.MaxLength = 13
         txtPlaca.Properties.Mask.EditMask = ""
         txtPlaca.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
         txtPlaca.Properties.MaxLength = 15
         fraRenavam.Text = "Livrete"
         fraCI.Text = "Bonus/Agravamentos"
      End If

      ' The Return sits inside the If, so on failure the grid filters at the end of Load are never
      ' set either.
      If Not carrega_datasets() Then
         Dispose()
         Return
      Else

         Call carregar_layout_grid(GridView1, Name)

         ' One Boolean column and seven rows are added, and their values are left unset here.
         tbTrueFalse.Columns.Add("valor", GetType(Boolean))
         tbTrueFalse.Rows.Add()
         tbTrueFalse.Rows.Add()
         tbTrueFalse.Rows.Add()
         tbTrueFalse.Rows.Add()
         tbTrueFalse.Rows.Add()
         tbTrueFalse.Rows.Add()
         tbTrueFalse.Rows.Add()

         cmdSalvar.Enabled = Not stProposta.bloqueio

         ' A chaveitem of 0 means a new item. Rows(0) below addresses the row just added, which
         ' relies on seg_itensauto being empty for that key.
         If stItem.chaveitem = 0 Then
            dsSeguro.Tables("seg_itens").Rows.Add()

            dsSeguro.Tables("seg_itensauto").Rows.Add()
            With dsSeguro.Tables("seg_itensauto").Rows(0)
               .Item("descricao") = ""
               .Item("anofab") = 0
               .Item("anomod") = 0
               .Item("zero") = False
               .Item("portas") = 0
               ' The next item number follows the last one, so an ultimoitem of 3 gives nitem 4.
               .Item("nitem") = stItem.ultimoitem + 1
               .Item("placa") = ""
               .Item("chassi") = ""
               .Item("renavam") = ""
               .Item("passageiros") = 0
               .Item("bonus") = 0
               .Item("vlfranquia") = 0
               .Item("valorfipe") = 0
               .Item("codigofipe") = 0
               .Item("blindado") = False
               .Item("ci") = ""
               .Item("observacoes") = ""
               ' Each lookup default is the first row of its table, so every lookup table needs at
               ' least one row or Rows(0) throws.
               .Item("combustivel") = dsSeguro.Tables("Combustivel").Rows(0).Item("codigo")
               .Item("cor") = dsSeguro.Tables("Cores").Rows(0).Item("codigo")
               .Item("tipofranquia") = dsSeguro.Tables("Franquia").Rows(0).Item("codigo")
               .Item("kitgas") = dsSeguro.Tables("Kitgas").Rows(0).Item("codigo")
               .Item("rastreador") = dsSeguro.Tables("Rastreador").Rows(0).Item("codigo")
               .Item("uso") = dsSeguro.Tables("Usoveiculo").Rows(0).Item("codigo")
               .Item("licenciamento") = dsSeguro.Tables("Licenciamento").Rows(0).Item("codigo")
               .Item("chave_perfil") = dsSeguro.Tables("Perfilqcabec").Rows(0).Item("chave")
            End With

            incluir_coberturas_padrao_geral(dsSeguro.Tables("coberturas"),
                                            dsSeguro.Tables("seg_itenscobertura"))

            incluir_clausulas_padrao_geral(dsSeguro.Tables("clausulas"),
                                           dsSeguro.Tables("seg_itensclausula"))
         End If
         ' This runs for both new and existing items.
         Call montar_exibicao_perfil()


         vet_tabelas(0) = "seg_itens"
         vet_tabelas(1) = "seg_itensauto"
         vet_tabelas(2) = "seg_itenscobertura"
         vet_tabelas(3) = "seg_itensclausula"
         vet_tabelas(4) = "seg_itenscondutor"
         vet_tabelas(5) = "seg_itensperfil"
         vet_tabelas(6) = "seg_itensacessorios"
         ' The loop bound comes from the array length, so every entry set above is handled, from
         ' seg_itens through seg_itensacessorios.
         For i = 0 To vet_tabelas.Length - 1
            Call criar_tabela(vet_tabelas(i), dsCompara)
            Call transfere_dados_tb(dsSeguro.Tables(vet_tabelas(i)), dsCompara.Tables(vet_tabelas(i)), True)
         Next
      End If
      ' Both grids start filtered to rows whose Ativo value is 'S'.
      GridView2.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
      GridView4.Columns("ativo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Ativo] = 'S'")
   End Sub

   Function carrega_datasets() As Boolean
      ' dsSeguro is replaced as a whole by the service result that follows.
      dsSeguro.Tables.Clear()
      Try
         exibir_aguardando()

         ' An access type of "D" uses webservicelocal. Any other value uses the SOAP client
         ' returned by criar_obj_web(0), which replaces the instance created on the line before
         ' it.
         If wc_tipoacesso = "D" Then
            dsSeguro = webservicelocal.dsSeguros_itemautocompleta(wc_wregcliente, stItem.chaveitem, stProposta.cod_ramo)
         Else
            Dim ws = New SyteLio.webSyteLio.ServiceSoapClient
            ws = criar_obj_web(0)
            dsSeguro = ws.dsSeguros_itemautocompleta(wc_wregcliente, stItem.chaveitem, stProposta.cod_ramo)
         End If

         ' This line is reached only when the service call returns. An exception jumps straight to
         ' Catch, which reports the message without calling fechar_aguardando.
         fechar_aguardando()

         ' A result with no tables counts as a load failure, and Load then disposes the form.
         If dsSeguro.Tables.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
         End If

         ' Tables are looked up by name. A name missing from the result gives Nothing, which
         ' leaves that binding source without data.
         AlicenciamentoBindingSource.DataSource = dsSeguro.Tables("Licenciamento")
         AusoveiculoBindingSource.DataSource = dsSeguro.Tables("Usoveiculo")
         ArastreadorBindingSource.DataSource = dsSeguro.Tables("Rastreador")
         AkitgasBindingSource.DataSource = dsSeguro.Tables("Kitgas")
         AfranquiaBindingSource.DataSource = dsSeguro.Tables("Franquia")
         AcoresBindingSource.DataSource = dsSeguro.Tables("Cores")
         AcombustivelBindingSource.DataSource = dsSeguro.Tables("Combustivel")
         CoberturasBindingSource.DataSource = dsSeguro.Tables("Coberturas")
         ClausulasBindingSource.DataSource = dsSeguro.Tables("Clausulas")
         AtipoclienteBindingSource.DataSource = dsSeguro.Tables("Tipocliente")
         AtiporelacaoBindingSource.DataSource = dsSeguro.Tables("Tiporelacao")
         AcessoriostipoBindingSource.DataSource = dsSeguro.Tables("Acessoriostipo")
         AcessoriosBindingSource.DataSource = dsSeguro.Tables("Acessorios")

         PerfilqcabecBindingSource.DataSource = dsSeguro.Tables("Perfilqcabec")
         PerfilperguntasBindingSource.DataSource = dsSeguro.Tables("Perfilperguntas")
         PerfilqitensBindingSource.DataSource = dsSeguro.Tables("Perfilqitens")
         SegitensperfilauxBindingSource.DataSource = dsSeguro.Tables("Segitensperfilaux")


         ' These are the item tables that Load seeds for new items and copies into dsCompara.
         BindingSourceItensPai.DataSource = dsSeguro.Tables("seg_itens")
         SegitensautoBindingSource.DataSource = dsSeguro.Tables("seg_itensauto")
         SegitenscoberturaBindingSource.DataSource = dsSeguro.Tables("seg_itenscobertura")
         SegitensclausulaBindingSource.DataSource = dsSeguro.Tables("seg_itensclausula")
         SegitenscondutorauxBindingSource.DataSource = dsSeguro.Tables("seg_itenscondutoraux")
         SegitensperfilBindingSource.DataSource = dsSeguro.Tables("seg_itensperfil")
         SegitensacessoriosBindingSource.DataSource = dsSeguro.Tables("seg_itensacessorios")

         Return True
      Catch ex As Exception
         ' Any exception during loading or binding is shown to the user and reported to Load as
         ' False.
         erro_comum(ex.Message)
         Return False
      End Try
   End Function


End Class
