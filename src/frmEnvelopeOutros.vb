''' <summary>
''' Lists stored envelope address entries and lets the user pick one, confirm a blank envelope, or
''' open a maintenance dialog to add or edit entries. The list is fetched by a local call or through
''' a web service client, depending on wc_tipoacesso. Picking a row copies its five lines into
''' stEnvelope and sets stEnvelope.confirma before the form disposes itself, so the caller reads the
''' outcome from stEnvelope once the form closes; navSair closes without setting confirma.
''' </summary>
Public Class frmEnvelopeOutros

  Public tbOutros As New DataTable

  Private Sub frmEnvelopeOutros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' If the load fails or returns no rows, the form disposes itself instead of showing an empty
    ' grid.
    If Not carrega_dataset() Then
      Me.Dispose()
    End If
  End Sub

  Public Function carrega_dataset()
    ' The table object is replaced by the returned one below, so this clear only affects the old
    ' table.
    tbOutros.Rows.Clear()
    Try
      Call exibir_aguardando()

      If wc_tipoacesso = "D" Then '* DESKTOP
        ' Only "D" uses the local call; any other value goes through the client built by
        ' criar_obj_web.
        tbOutros = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "envelope_outros", "linha1", "")
      Else ' * WEBSERVICE
        Dim ws As New webSyteLio.ServiceSoapClient
        ws = criar_obj_web(0)
        tbOutros = ws.carrega_cadastro_padrao(wc_wregcliente, "envelope_outros", "linha1", "")
      End If

      Call fechar_aguardando()

      ' An empty result is handled like a load error and makes the function return False.
      If tb_Vazia(tbOutros) = True Then
        erro_comum("Não foi possível carregar tabelas do Servidor.")
        Return False
      End If

      EnvelopeoutrosBindingSource.DataSource = tbOutros

      Return True
    Catch ex As Exception
      erro_comum(ex.Message)
      Return False
    End Try
  End Function

  Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
    If linha_valida(GridView1) = False Then
      Exit Sub
    End If
    If selecionar_endereco() = True Then
      stEnvelope.confirma = True
      Me.Dispose()
    End If
  End Sub

  Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
    If linha_valida(GridView1) = False Then
      Exit Sub
    End If
    If selecionar_endereco() = True Then
      stEnvelope.confirma = True
      Me.Dispose()
    End If
  End Sub


  Function selecionar_endereco() As Boolean

    ' wn_linhadev turns the grid's focused row into an index into tbOutros. This function always
    ' returns True.
    With tbOutros.Rows(wn_linhadev(GridView1))
      stEnvelope.t1 = .Item("linha1")
      stEnvelope.t2 = .Item("linha2")
      stEnvelope.t3 = .Item("linha3")
      stEnvelope.t4 = .Item("linha4")
      stEnvelope.t5 = .Item("linha5")
    End With

    Return True

  End Function

  Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
    ' Zero is passed for a new entry, while navAlterar passes the selected row's codigo.
    stVar.codigo = 0
    frmEnvelopeOutrosManutencao.ShowDialog()
  End Sub

  Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
    If linha_valida(GridView1) = False Then
      Exit Sub
    End If

    With tbOutros.Rows(wn_linhadev(GridView1))
      stVar.codigo = .Item("codigo")
    End With
    frmEnvelopeOutrosManutencao.ShowDialog()
  End Sub

  Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
    excluir_registro(tbOutros, wn_linhadev(GridView1), "envelope_outros", "codigo", "linha1", GridView1, True)
  End Sub

  Private Sub navEmBranco_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEmBranco.LinkClicked
    ' A blank selection still sets confirma, so the caller gets five empty lines as a confirmed
    ' choice.
    stEnvelope.t1 = ""
    stEnvelope.t2 = ""
    stEnvelope.t3 = ""
    stEnvelope.t4 = ""
    stEnvelope.t5 = ""
    stEnvelope.confirma = True
    Me.Dispose()
  End Sub

  Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
    Me.Dispose()
  End Sub

End Class
