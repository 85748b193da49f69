' Loads the coverage table for the current branch and binds it for editing, then sends the edited
' import codes back to the server. When the access type is "D" it uses the local service;
' otherwise it uses a SOAP client. On save, pending edits are committed and checked for repeated
' nonzero import codes. Only the key and import code of each row are sent, and the server's first
' returned row decides whether the save succeeded. The form disposes itself if loading fails,
' after a successful save, or on exit.
Imports DevExpress.XtraNavBar
Public Class frmImportaRCoberturas
    ''' <summary>
    ''' Shared by loading, validation and saving. Each load replaces it with the table returned by
    ''' the service.
    ''' </summary>
    Dim tbCoberturas As New DataTable
    Private Sub frmImportaRCoberturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When loading fails, the form is disposed before the user can work with it.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub
    Public Function carrega_dataset()
        tbCoberturas.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCoberturas = webservicelocal.dsSeguros_coberturas_ordem(wc_wregcliente, stRamo.codigo)
            Else
                Dim WSse As New webSyteLio.ServiceSoapClient
                WSse = criar_obj_web(0)
                tbCoberturas = WSse.dsSeguros_coberturas_ordem(wc_wregcliente, stRamo.codigo)
            End If
            Call fechar_aguardando()
            ' An empty result counts as a load failure, which makes the Load handler dispose the
            ' form.
            If tb_Vazia(tbCoberturas) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CoberturasBindingSource.DataSource = tbCoberturas

            Return True
        Catch ex As Exception
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If Not Me.consiste_campos Then Exit Sub
        If Not confirma("Salvar", "Pode salvar configuração ?", True) Then Exit Sub

        Dim tbUpdate As New DataTable("coberturas")
        tbUpdate.Columns.Add("chave", GetType(Integer))
        tbUpdate.Columns.Add("id_importacao", GetType(Integer))

        ' i follows the index of the row just appended. Rows.Add() with no values adds an empty
        ' row, which is then filled by position.
        Dim i As Integer
        For Each row As DataRow In tbCoberturas.Rows
            tbUpdate.Rows.Add()
            tbUpdate.Rows(i)("chave") = row("chave")
            tbUpdate.Rows(i)("id_importacao") = row("id_importacao")

            i = i + 1
        Next
        tbUpdate.AcceptChanges()

        Dim consultaOK As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tbRetorno = webservicelocal.frmImportaRCoberturas_salvar(wc_wregcliente, tbUpdate)
            Catch ex As Exception
                consultaOK = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim WSim As New webSyteLio.ServiceSoapClient
                WSim = criar_obj_web(0)
                tbRetorno = WSim.frmImportaRCoberturas_salvar(wc_wregcliente, tbUpdate)
            Catch ex As Exception
                consultaOK = False
            Finally
                Call fechar_aguardando()
            End Try
        End If
        ' Any exception from either service path is reported only as a connection failure, and its
        ' message is discarded.
        If Not consultaOK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers with a table whose first row holds a success flag "vf" and an error
        ' text "mensagem". On failure the form stays open so the user can correct and retry.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        Me.Dispose()
    End Sub
    Public Function consiste_campos() As Boolean
        ' EndEdit pushes any pending grid edit into tbCoberturas, so the duplicate check and the
        ' save both see the current values.
        CoberturasBindingSource.EndEdit()
        tbCoberturas.AcceptChanges()

        For i As Integer = 0 To tbCoberturas.rows.count - 1
            Dim re1 As DataRow = tbCoberturas.Rows(i)
            ' Zero means no import code, so several rows may share it. For example, codes 0, 0, 5
            ' pass. Codes 5, 3, 5 fail when row 0 matches row 2.
            If re1("id_importacao") <> 0 Then

                For j As Integer = 0 To tbCoberturas.rows.count - 1
                    If re1("id_importacao") = tbCoberturas.Rows(j)("id_importacao") And j <> i Then
                        Call mensagem("Atenção!", "Não podem haver códigos de importação repetidos.")
                        Return False

                    End If
                Next
            End If
        Next
        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
