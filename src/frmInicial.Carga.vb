' Builds and starts the main form. The constructor registers the bonus skin assembly and applies
' the WXI skin before InitializeComponent creates the controls. Load hides the backup and ticket
' frames, resets the administrative-entry globals, and loads local parameters. If that load fails,
' the form is disposed. Otherwise it restores the grid and ribbon toolbar layouts, applies the
' skin from stLocal and sets a background image. It then shows the login dialog and calls
' montagem_tela only when stLogin.confirma comes back True.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraLayout
Imports DevExpress.Utils

Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    Public dsInicial As New DataSet
    Public dsAcesso As New DataSet

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' The class style is read when the window handle is created, so CP_NOCLOSE_BUTTON is
            ' ORed in here rather than set later.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Public Sub New()

        'Função para registrar o dll 
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        'Carrega o aparecia baixado do site antes do LOAD do formulário**
        InitSkins()
        ' call Designer's functions 
        ' to initialize components
        InitializeComponent()

    End Sub 'New

    Private Property SplashScreenManager1 As Object

    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("WXI")
    End Sub
    Private Sub frmInicial_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        DevExpress.XtraEditors.WindowsFormsSettings.CompactUIMode = DevExpress.Utils.DefaultBoolean.True
        ribGeral.AutoSaveLayoutToXml = False

        frameBackup.Visible = False
        frameChamados.Visible = False

        wc_admkeycliente = ""
        wl_entradaADMINISTRATIVA = False

        If carrega_parametros_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If
        carregar_layout_grid(GridView1, Me.Name)

        Dim caminhoXML As String
        ' CurDir is the process working directory, not the executable's folder. A wc_nomeform of "
        ' frmInicial " gives ...\XML\frmInicial_ribbon.xml.
        caminhoXML = CurDir() + "\XML\" + Trim(wc_nomeform) + "_ribbon.xml"

        Dim infoReader As System.IO.FileInfo
        infoReader = New System.IO.FileInfo(caminhoXML)
        If infoReader.Exists Then
            ' If restoring the layout throws, the exception is discarded and the designer's
            ' toolbar stays.
            Try
                ribGeral.Toolbar.RestoreLayoutFromXml(caminhoXML)
            Catch ex As Exception

            End Try
        End If

        If stLocal.skin <> "WXI" Then
            ' When the main form is created, the skin chosen in the Ribbon Gallery becomes active for application's MainForm.
            DevExpress.Skins.SkinManager.EnableFormSkins()
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(stLocal.skin)
            ' carregar_imagem_corretor runs next and sets the image again if the jpg exists.
            Me.BackgroundImage = Nothing
        End If

        carregar_imagem_corretor()

        ' Cleared first so a True left from an earlier login cannot pass the check.
        stLogin.confirma = False
        frmUsuarioSenha1.ShowDialog()

        If stLogin.confirma = True Then
            montagem_tela()
        Else
            Me.Dispose()
        End If

    End Sub

    Public Function carregar_imagem_corretor() As Boolean
        'LOAD IMAGEM DE FUNDO ************************************************************
        'Carrega uma imagem padrão
        Dim fileInfo As System.IO.FileInfo

        ' Returns True whether or not the file exists. When the file is absent, the current
        ' background is kept.
        fileInfo = New System.IO.FileInfo(CurDir() + "\imagempadraocorretor.jpg")
        If fileInfo.Exists Then
            Me.BackgroundImage = System.Drawing.Image.FromFile(CurDir() + "\imagempadraocorretor.jpg")
        End If

        Return True
    End Function

End Class
