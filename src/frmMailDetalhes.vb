' Previews the queued e-mail at the row selected in frmPainelEnvio's GridView1. On load, the row
' of tbPainelEmail that wn_linhadev returns gives the code and HTML, and montar_htm_visualizacao
' renders the message into RichEditControl1. Rows with cod_tipo 1 show their stored htm as it is.
' Other rows are built by montar_htm_email from a one-row parametros_htm table filled from
' dsEnvioMail's parametros, mail_texto and produtores tables. frmPainelEnvio's data and grid
' selection must be in place before this form loads.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public Class frmMailDetalhes

    Dim wn_codigo As Integer

    Dim wc_htm As String
    Dim tbParametros As New DataTable

    Private Sub frmMailDetalhes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dr As DataRow

        dr = frmPainelEnvio.tbPainelEmail.Rows(wn_linhadev(frmPainelEnvio.GridView1))
        wn_codigo = dr("codigo")

        wc_htm = dr("htm")

        montar_htm_visualizacao()

    End Sub

    ''' <summary>
    ''' The address joins tipologradouro, logradouro and ", " numero, and adds " - " complemento
    ''' only when complemento is not blank. For example: "Rua A, 10 - Sala 2". Logo, width and
    ''' height stay empty or "0". Title and text are looked up in mail_texto by cod_texto. The
    ''' sender block uses the company's parametros row when produtor_corretora is True; otherwise it
    ''' uses the producer's nomeemail, fones and email found by cod_produtor. The function always
    ''' returns True.
    ''' </summary>
    Function montar_htm_visualizacao() As Boolean
        Dim wc_logo As String = ""
        Dim wc_endereco As String = ""
        Dim drp As DataRow
        Dim dtParametros As dsMail.parametros_htmDataTable
        Dim lProdutorCorretora As Boolean
        Dim drm As DataRow
        Dim wc_texto As String

        drp = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)
        wc_endereco = Trim(drp("tipologradouro")) & " " & Trim(drp("logradouro")) & ", " & Trim(drp("numero"))
        If Trim(drp("complemento")) <> "" Then
            wc_endereco += " - " & Trim(drp("complemento"))
        End If
        drp = Nothing

        dtParametros = New dsMail.parametros_htmDataTable
        dtParametros.Rows.Add()
        dtParametros.Rows(0)("miolo") = ""
        dtParametros.Rows(0)("arquivologo") = wc_logo
        dtParametros.Rows(0)("largura") = "0"
        dtParametros.Rows(0)("altura") = "0"
        dtParametros.Rows(0)("corretora") = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)("nome")
        dtParametros.Rows(0)("endereco") = wc_endereco
        dtParametros.Rows(0)("cep") = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)("cep")
        dtParametros.Rows(0)("cidade") = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)("cidade")
        dtParametros.Rows(0)("estado") = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)("estado")
        dtParametros.Rows(0)("site") = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)("website")

        lProdutorCorretora = False
        ' The row is read again from the current grid selection, the same row the load handler
        ' used.
        drm = frmPainelEnvio.tbPainelEmail.Rows(wn_linhadev(frmPainelEnvio.GridView1))
        lProdutorCorretora = produtor_corretora(drm("cod_produtor"), frmPainelEnvio.dsEnvioMail.Tables("produtores"))

        dtParametros.Rows(0)("titulo") = find_dataset(frmPainelEnvio.dsEnvioMail.Tables("mail_texto"), "codigo", "titulo", drm("cod_texto"))
        dtParametros.Rows(0)("miolo") = drm("htm")

        wc_texto = find_dataset(frmPainelEnvio.dsEnvioMail.Tables("mail_texto"), "codigo", "texto", drm("cod_texto"))
        wc_texto = troca_br(wc_texto)

        dtParametros.Rows(0)("texto") = wc_texto

        If lProdutorCorretora Then
            dtParametros.Rows(0)("nomecorretor") = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)("nome")
            dtParametros.Rows(0)("telefonecorretor") = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)("fones")
            dtParametros.Rows(0)("emailcorretor") = frmPainelEnvio.dsEnvioMail.Tables("parametros").Rows(0)("email")
        Else
            dtParametros.Rows(0)("nomecorretor") = find_dataset(frmPainelEnvio.dsEnvioMail.Tables("produtores"), "codprod", "nomeemail", drm("cod_produtor"))
            dtParametros.Rows(0)("telefonecorretor") = find_dataset(frmPainelEnvio.dsEnvioMail.Tables("produtores"), "codprod", "fones", drm("cod_produtor"))
            dtParametros.Rows(0)("emailcorretor") = find_dataset(frmPainelEnvio.dsEnvioMail.Tables("produtores"), "codprod", "email", drm("cod_produtor"))
        End If
        dtParametros.AcceptChanges()

        ' Type 1 skips dtParametros and shows the row's htm directly.
        If drm("cod_tipo") = 1 Then
            RichEditControl1.HtmlText = frmPainelEnvio.tbPainelEmail.Rows(wn_linhadev(frmPainelEnvio.GridView1))("htm")
        Else
            RichEditControl1.HtmlText = montar_htm_email(dtParametros, DsMail.mail_anexos_ver)
        End If

        drm = Nothing

        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the preview.
        Me.Dispose()
    End Sub

End Class
