<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSelecionaEtiqueta
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelecionaEtiqueta))
        Me.fraDuasColunas = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.opt219 = New System.Windows.Forms.RadioButton()
        Me.opt220 = New System.Windows.Forms.RadioButton()
        Me.opt217 = New System.Windows.Forms.RadioButton()
        Me.opt218 = New System.Windows.Forms.RadioButton()
        Me.opt215 = New System.Windows.Forms.RadioButton()
        Me.opt216 = New System.Windows.Forms.RadioButton()
        Me.opt213 = New System.Windows.Forms.RadioButton()
        Me.opt214 = New System.Windows.Forms.RadioButton()
        Me.opt211 = New System.Windows.Forms.RadioButton()
        Me.opt212 = New System.Windows.Forms.RadioButton()
        Me.opt209 = New System.Windows.Forms.RadioButton()
        Me.opt210 = New System.Windows.Forms.RadioButton()
        Me.opt207 = New System.Windows.Forms.RadioButton()
        Me.opt208 = New System.Windows.Forms.RadioButton()
        Me.opt205 = New System.Windows.Forms.RadioButton()
        Me.opt206 = New System.Windows.Forms.RadioButton()
        Me.opt203 = New System.Windows.Forms.RadioButton()
        Me.opt204 = New System.Windows.Forms.RadioButton()
        Me.opt202 = New System.Windows.Forms.RadioButton()
        Me.opt201 = New System.Windows.Forms.RadioButton()
        Me.fraTresColunas = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.opt327 = New System.Windows.Forms.RadioButton()
        Me.opt324 = New System.Windows.Forms.RadioButton()
        Me.opt321 = New System.Windows.Forms.RadioButton()
        Me.opt318 = New System.Windows.Forms.RadioButton()
        Me.opt315 = New System.Windows.Forms.RadioButton()
        Me.opt312 = New System.Windows.Forms.RadioButton()
        Me.opt309 = New System.Windows.Forms.RadioButton()
        Me.opt306 = New System.Windows.Forms.RadioButton()
        Me.opt303 = New System.Windows.Forms.RadioButton()
        Me.opt328 = New System.Windows.Forms.RadioButton()
        Me.opt329 = New System.Windows.Forms.RadioButton()
        Me.opt330 = New System.Windows.Forms.RadioButton()
        Me.opt325 = New System.Windows.Forms.RadioButton()
        Me.opt326 = New System.Windows.Forms.RadioButton()
        Me.opt322 = New System.Windows.Forms.RadioButton()
        Me.opt323 = New System.Windows.Forms.RadioButton()
        Me.opt319 = New System.Windows.Forms.RadioButton()
        Me.opt320 = New System.Windows.Forms.RadioButton()
        Me.opt316 = New System.Windows.Forms.RadioButton()
        Me.opt317 = New System.Windows.Forms.RadioButton()
        Me.opt313 = New System.Windows.Forms.RadioButton()
        Me.opt314 = New System.Windows.Forms.RadioButton()
        Me.opt310 = New System.Windows.Forms.RadioButton()
        Me.opt311 = New System.Windows.Forms.RadioButton()
        Me.opt307 = New System.Windows.Forms.RadioButton()
        Me.opt308 = New System.Windows.Forms.RadioButton()
        Me.opt304 = New System.Windows.Forms.RadioButton()
        Me.opt305 = New System.Windows.Forms.RadioButton()
        Me.opt302 = New System.Windows.Forms.RadioButton()
        Me.opt301 = New System.Windows.Forms.RadioButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEtiqueta = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fraExcluir = New DevExpress.XtraEditors.PanelControl()
        Me.chkExcluir = New DevExpress.XtraEditors.CheckEdit()
        Me.fraDuasColunas.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.fraTresColunas.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbEtiqueta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraExcluir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExcluir.SuspendLayout()
        CType(Me.chkExcluir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraDuasColunas
        '
        Me.fraDuasColunas.Controls.Add(Me.TableLayoutPanel1)
        Me.fraDuasColunas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraDuasColunas.Location = New System.Drawing.Point(0, 101)
        Me.fraDuasColunas.Name = "fraDuasColunas"
        Me.fraDuasColunas.Size = New System.Drawing.Size(467, 361)
        Me.fraDuasColunas.TabIndex = 123
        Me.fraDuasColunas.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.opt219, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.opt220, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.opt217, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.opt218, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.opt215, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.opt216, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.opt213, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.opt214, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.opt211, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.opt212, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.opt209, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.opt210, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.opt207, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.opt208, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.opt205, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.opt206, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.opt203, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.opt204, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.opt202, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.opt201, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(461, 342)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'opt219
        '
        Me.opt219.AutoSize = True
        Me.opt219.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt219.Location = New System.Drawing.Point(6, 303)
        Me.opt219.Name = "opt219"
        Me.opt219.Size = New System.Drawing.Size(52, 29)
        Me.opt219.TabIndex = 19
        Me.opt219.TabStop = True
        Me.opt219.Text = "19"
        Me.opt219.UseVisualStyleBackColor = True
        '
        'opt220
        '
        Me.opt220.AutoSize = True
        Me.opt220.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt220.Location = New System.Drawing.Point(235, 303)
        Me.opt220.Name = "opt220"
        Me.opt220.Size = New System.Drawing.Size(52, 29)
        Me.opt220.TabIndex = 18
        Me.opt220.TabStop = True
        Me.opt220.Text = "20"
        Me.opt220.UseVisualStyleBackColor = True
        '
        'opt217
        '
        Me.opt217.AutoSize = True
        Me.opt217.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt217.Location = New System.Drawing.Point(6, 270)
        Me.opt217.Name = "opt217"
        Me.opt217.Size = New System.Drawing.Size(52, 24)
        Me.opt217.TabIndex = 17
        Me.opt217.TabStop = True
        Me.opt217.Text = "17"
        Me.opt217.UseVisualStyleBackColor = True
        '
        'opt218
        '
        Me.opt218.AutoSize = True
        Me.opt218.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt218.Location = New System.Drawing.Point(235, 270)
        Me.opt218.Name = "opt218"
        Me.opt218.Size = New System.Drawing.Size(52, 24)
        Me.opt218.TabIndex = 16
        Me.opt218.TabStop = True
        Me.opt218.Text = "18"
        Me.opt218.UseVisualStyleBackColor = True
        '
        'opt215
        '
        Me.opt215.AutoSize = True
        Me.opt215.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt215.Location = New System.Drawing.Point(6, 237)
        Me.opt215.Name = "opt215"
        Me.opt215.Size = New System.Drawing.Size(52, 24)
        Me.opt215.TabIndex = 15
        Me.opt215.TabStop = True
        Me.opt215.Text = "15"
        Me.opt215.UseVisualStyleBackColor = True
        '
        'opt216
        '
        Me.opt216.AutoSize = True
        Me.opt216.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt216.Location = New System.Drawing.Point(235, 237)
        Me.opt216.Name = "opt216"
        Me.opt216.Size = New System.Drawing.Size(52, 24)
        Me.opt216.TabIndex = 14
        Me.opt216.TabStop = True
        Me.opt216.Text = "16"
        Me.opt216.UseVisualStyleBackColor = True
        '
        'opt213
        '
        Me.opt213.AutoSize = True
        Me.opt213.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt213.Location = New System.Drawing.Point(6, 204)
        Me.opt213.Name = "opt213"
        Me.opt213.Size = New System.Drawing.Size(52, 24)
        Me.opt213.TabIndex = 13
        Me.opt213.TabStop = True
        Me.opt213.Text = "13"
        Me.opt213.UseVisualStyleBackColor = True
        '
        'opt214
        '
        Me.opt214.AutoSize = True
        Me.opt214.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt214.Location = New System.Drawing.Point(235, 204)
        Me.opt214.Name = "opt214"
        Me.opt214.Size = New System.Drawing.Size(52, 24)
        Me.opt214.TabIndex = 12
        Me.opt214.TabStop = True
        Me.opt214.Text = "14"
        Me.opt214.UseVisualStyleBackColor = True
        '
        'opt211
        '
        Me.opt211.AutoSize = True
        Me.opt211.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt211.Location = New System.Drawing.Point(6, 171)
        Me.opt211.Name = "opt211"
        Me.opt211.Size = New System.Drawing.Size(52, 24)
        Me.opt211.TabIndex = 11
        Me.opt211.TabStop = True
        Me.opt211.Text = "11"
        Me.opt211.UseVisualStyleBackColor = True
        '
        'opt212
        '
        Me.opt212.AutoSize = True
        Me.opt212.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt212.Location = New System.Drawing.Point(235, 171)
        Me.opt212.Name = "opt212"
        Me.opt212.Size = New System.Drawing.Size(52, 24)
        Me.opt212.TabIndex = 10
        Me.opt212.TabStop = True
        Me.opt212.Text = "12"
        Me.opt212.UseVisualStyleBackColor = True
        '
        'opt209
        '
        Me.opt209.AutoSize = True
        Me.opt209.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt209.Location = New System.Drawing.Point(6, 138)
        Me.opt209.Name = "opt209"
        Me.opt209.Size = New System.Drawing.Size(41, 24)
        Me.opt209.TabIndex = 9
        Me.opt209.TabStop = True
        Me.opt209.Text = "9"
        Me.opt209.UseVisualStyleBackColor = True
        '
        'opt210
        '
        Me.opt210.AutoSize = True
        Me.opt210.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt210.Location = New System.Drawing.Point(235, 138)
        Me.opt210.Name = "opt210"
        Me.opt210.Size = New System.Drawing.Size(52, 24)
        Me.opt210.TabIndex = 8
        Me.opt210.TabStop = True
        Me.opt210.Text = "10"
        Me.opt210.UseVisualStyleBackColor = True
        '
        'opt207
        '
        Me.opt207.AutoSize = True
        Me.opt207.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt207.Location = New System.Drawing.Point(6, 105)
        Me.opt207.Name = "opt207"
        Me.opt207.Size = New System.Drawing.Size(41, 24)
        Me.opt207.TabIndex = 7
        Me.opt207.TabStop = True
        Me.opt207.Text = "7"
        Me.opt207.UseVisualStyleBackColor = True
        '
        'opt208
        '
        Me.opt208.AutoSize = True
        Me.opt208.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt208.Location = New System.Drawing.Point(235, 105)
        Me.opt208.Name = "opt208"
        Me.opt208.Size = New System.Drawing.Size(41, 24)
        Me.opt208.TabIndex = 6
        Me.opt208.TabStop = True
        Me.opt208.Text = "8"
        Me.opt208.UseVisualStyleBackColor = True
        '
        'opt205
        '
        Me.opt205.AutoSize = True
        Me.opt205.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt205.Location = New System.Drawing.Point(6, 72)
        Me.opt205.Name = "opt205"
        Me.opt205.Size = New System.Drawing.Size(41, 24)
        Me.opt205.TabIndex = 5
        Me.opt205.TabStop = True
        Me.opt205.Text = "5"
        Me.opt205.UseVisualStyleBackColor = True
        '
        'opt206
        '
        Me.opt206.AutoSize = True
        Me.opt206.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt206.Location = New System.Drawing.Point(235, 72)
        Me.opt206.Name = "opt206"
        Me.opt206.Size = New System.Drawing.Size(41, 24)
        Me.opt206.TabIndex = 4
        Me.opt206.TabStop = True
        Me.opt206.Text = "6"
        Me.opt206.UseVisualStyleBackColor = True
        '
        'opt203
        '
        Me.opt203.AutoSize = True
        Me.opt203.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt203.Location = New System.Drawing.Point(6, 39)
        Me.opt203.Name = "opt203"
        Me.opt203.Size = New System.Drawing.Size(41, 24)
        Me.opt203.TabIndex = 3
        Me.opt203.TabStop = True
        Me.opt203.Text = "3"
        Me.opt203.UseVisualStyleBackColor = True
        '
        'opt204
        '
        Me.opt204.AutoSize = True
        Me.opt204.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt204.Location = New System.Drawing.Point(235, 39)
        Me.opt204.Name = "opt204"
        Me.opt204.Size = New System.Drawing.Size(41, 24)
        Me.opt204.TabIndex = 2
        Me.opt204.TabStop = True
        Me.opt204.Text = "4"
        Me.opt204.UseVisualStyleBackColor = True
        '
        'opt202
        '
        Me.opt202.AutoSize = True
        Me.opt202.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt202.Location = New System.Drawing.Point(235, 6)
        Me.opt202.Name = "opt202"
        Me.opt202.Size = New System.Drawing.Size(41, 24)
        Me.opt202.TabIndex = 1
        Me.opt202.TabStop = True
        Me.opt202.Text = "2"
        Me.opt202.UseVisualStyleBackColor = True
        '
        'opt201
        '
        Me.opt201.AutoSize = True
        Me.opt201.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt201.Location = New System.Drawing.Point(6, 6)
        Me.opt201.Name = "opt201"
        Me.opt201.Size = New System.Drawing.Size(41, 24)
        Me.opt201.TabIndex = 0
        Me.opt201.TabStop = True
        Me.opt201.Text = "1"
        Me.opt201.UseVisualStyleBackColor = True
        '
        'fraTresColunas
        '
        Me.fraTresColunas.Controls.Add(Me.TableLayoutPanel2)
        Me.fraTresColunas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraTresColunas.Location = New System.Drawing.Point(0, 101)
        Me.fraTresColunas.Name = "fraTresColunas"
        Me.fraTresColunas.Size = New System.Drawing.Size(467, 361)
        Me.fraTresColunas.TabIndex = 125
        Me.fraTresColunas.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.34!))
        Me.TableLayoutPanel2.Controls.Add(Me.opt327, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.opt324, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.opt321, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.opt318, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.opt315, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.opt312, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.opt309, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.opt306, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.opt303, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.opt328, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.opt329, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.opt330, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.opt325, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.opt326, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.opt322, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.opt323, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.opt319, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.opt320, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.opt316, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.opt317, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.opt313, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.opt314, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.opt310, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.opt311, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.opt307, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.opt308, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.opt304, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.opt305, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.opt302, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.opt301, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 10
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(461, 342)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'opt327
        '
        Me.opt327.AutoSize = True
        Me.opt327.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt327.Location = New System.Drawing.Point(310, 270)
        Me.opt327.Name = "opt327"
        Me.opt327.Size = New System.Drawing.Size(52, 24)
        Me.opt327.TabIndex = 19
        Me.opt327.TabStop = True
        Me.opt327.Text = "27"
        Me.opt327.UseVisualStyleBackColor = True
        '
        'opt324
        '
        Me.opt324.AutoSize = True
        Me.opt324.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt324.Location = New System.Drawing.Point(310, 237)
        Me.opt324.Name = "opt324"
        Me.opt324.Size = New System.Drawing.Size(52, 24)
        Me.opt324.TabIndex = 19
        Me.opt324.TabStop = True
        Me.opt324.Text = "24"
        Me.opt324.UseVisualStyleBackColor = True
        '
        'opt321
        '
        Me.opt321.AutoSize = True
        Me.opt321.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt321.Location = New System.Drawing.Point(310, 204)
        Me.opt321.Name = "opt321"
        Me.opt321.Size = New System.Drawing.Size(52, 24)
        Me.opt321.TabIndex = 19
        Me.opt321.TabStop = True
        Me.opt321.Text = "21"
        Me.opt321.UseVisualStyleBackColor = True
        '
        'opt318
        '
        Me.opt318.AutoSize = True
        Me.opt318.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt318.Location = New System.Drawing.Point(310, 171)
        Me.opt318.Name = "opt318"
        Me.opt318.Size = New System.Drawing.Size(52, 24)
        Me.opt318.TabIndex = 19
        Me.opt318.TabStop = True
        Me.opt318.Text = "18"
        Me.opt318.UseVisualStyleBackColor = True
        '
        'opt315
        '
        Me.opt315.AutoSize = True
        Me.opt315.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt315.Location = New System.Drawing.Point(310, 138)
        Me.opt315.Name = "opt315"
        Me.opt315.Size = New System.Drawing.Size(52, 24)
        Me.opt315.TabIndex = 19
        Me.opt315.TabStop = True
        Me.opt315.Text = "15"
        Me.opt315.UseVisualStyleBackColor = True
        '
        'opt312
        '
        Me.opt312.AutoSize = True
        Me.opt312.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt312.Location = New System.Drawing.Point(310, 105)
        Me.opt312.Name = "opt312"
        Me.opt312.Size = New System.Drawing.Size(52, 24)
        Me.opt312.TabIndex = 19
        Me.opt312.TabStop = True
        Me.opt312.Text = "12"
        Me.opt312.UseVisualStyleBackColor = True
        '
        'opt309
        '
        Me.opt309.AutoSize = True
        Me.opt309.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt309.Location = New System.Drawing.Point(310, 72)
        Me.opt309.Name = "opt309"
        Me.opt309.Size = New System.Drawing.Size(41, 24)
        Me.opt309.TabIndex = 19
        Me.opt309.TabStop = True
        Me.opt309.Text = "9"
        Me.opt309.UseVisualStyleBackColor = True
        '
        'opt306
        '
        Me.opt306.AutoSize = True
        Me.opt306.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt306.Location = New System.Drawing.Point(310, 39)
        Me.opt306.Name = "opt306"
        Me.opt306.Size = New System.Drawing.Size(41, 24)
        Me.opt306.TabIndex = 19
        Me.opt306.TabStop = True
        Me.opt306.Text = "6"
        Me.opt306.UseVisualStyleBackColor = True
        '
        'opt303
        '
        Me.opt303.AutoSize = True
        Me.opt303.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt303.Location = New System.Drawing.Point(310, 6)
        Me.opt303.Name = "opt303"
        Me.opt303.Size = New System.Drawing.Size(41, 24)
        Me.opt303.TabIndex = 19
        Me.opt303.TabStop = True
        Me.opt303.Text = "3"
        Me.opt303.UseVisualStyleBackColor = True
        '
        'opt328
        '
        Me.opt328.AutoSize = True
        Me.opt328.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt328.Location = New System.Drawing.Point(6, 303)
        Me.opt328.Name = "opt328"
        Me.opt328.Size = New System.Drawing.Size(52, 29)
        Me.opt328.TabIndex = 20
        Me.opt328.TabStop = True
        Me.opt328.Text = "28"
        Me.opt328.UseVisualStyleBackColor = True
        '
        'opt329
        '
        Me.opt329.AutoSize = True
        Me.opt329.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt329.Location = New System.Drawing.Point(158, 303)
        Me.opt329.Name = "opt329"
        Me.opt329.Size = New System.Drawing.Size(52, 29)
        Me.opt329.TabIndex = 19
        Me.opt329.TabStop = True
        Me.opt329.Text = "29"
        Me.opt329.UseVisualStyleBackColor = True
        '
        'opt330
        '
        Me.opt330.AutoSize = True
        Me.opt330.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt330.Location = New System.Drawing.Point(310, 303)
        Me.opt330.Name = "opt330"
        Me.opt330.Size = New System.Drawing.Size(52, 29)
        Me.opt330.TabIndex = 18
        Me.opt330.TabStop = True
        Me.opt330.Text = "30"
        Me.opt330.UseVisualStyleBackColor = True
        '
        'opt325
        '
        Me.opt325.AutoSize = True
        Me.opt325.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt325.Location = New System.Drawing.Point(6, 270)
        Me.opt325.Name = "opt325"
        Me.opt325.Size = New System.Drawing.Size(52, 24)
        Me.opt325.TabIndex = 17
        Me.opt325.TabStop = True
        Me.opt325.Text = "25"
        Me.opt325.UseVisualStyleBackColor = True
        '
        'opt326
        '
        Me.opt326.AutoSize = True
        Me.opt326.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt326.Location = New System.Drawing.Point(158, 270)
        Me.opt326.Name = "opt326"
        Me.opt326.Size = New System.Drawing.Size(52, 24)
        Me.opt326.TabIndex = 16
        Me.opt326.TabStop = True
        Me.opt326.Text = "26"
        Me.opt326.UseVisualStyleBackColor = True
        '
        'opt322
        '
        Me.opt322.AutoSize = True
        Me.opt322.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt322.Location = New System.Drawing.Point(6, 237)
        Me.opt322.Name = "opt322"
        Me.opt322.Size = New System.Drawing.Size(52, 24)
        Me.opt322.TabIndex = 15
        Me.opt322.TabStop = True
        Me.opt322.Text = "22"
        Me.opt322.UseVisualStyleBackColor = True
        '
        'opt323
        '
        Me.opt323.AutoSize = True
        Me.opt323.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt323.Location = New System.Drawing.Point(158, 237)
        Me.opt323.Name = "opt323"
        Me.opt323.Size = New System.Drawing.Size(52, 24)
        Me.opt323.TabIndex = 14
        Me.opt323.TabStop = True
        Me.opt323.Text = "23"
        Me.opt323.UseVisualStyleBackColor = True
        '
        'opt319
        '
        Me.opt319.AutoSize = True
        Me.opt319.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt319.Location = New System.Drawing.Point(6, 204)
        Me.opt319.Name = "opt319"
        Me.opt319.Size = New System.Drawing.Size(52, 24)
        Me.opt319.TabIndex = 13
        Me.opt319.TabStop = True
        Me.opt319.Text = "19"
        Me.opt319.UseVisualStyleBackColor = True
        '
        'opt320
        '
        Me.opt320.AutoSize = True
        Me.opt320.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt320.Location = New System.Drawing.Point(158, 204)
        Me.opt320.Name = "opt320"
        Me.opt320.Size = New System.Drawing.Size(52, 24)
        Me.opt320.TabIndex = 12
        Me.opt320.TabStop = True
        Me.opt320.Text = "20"
        Me.opt320.UseVisualStyleBackColor = True
        '
        'opt316
        '
        Me.opt316.AutoSize = True
        Me.opt316.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt316.Location = New System.Drawing.Point(6, 171)
        Me.opt316.Name = "opt316"
        Me.opt316.Size = New System.Drawing.Size(52, 24)
        Me.opt316.TabIndex = 11
        Me.opt316.TabStop = True
        Me.opt316.Text = "16"
        Me.opt316.UseVisualStyleBackColor = True
        '
        'opt317
        '
        Me.opt317.AutoSize = True
        Me.opt317.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt317.Location = New System.Drawing.Point(158, 171)
        Me.opt317.Name = "opt317"
        Me.opt317.Size = New System.Drawing.Size(52, 24)
        Me.opt317.TabIndex = 10
        Me.opt317.TabStop = True
        Me.opt317.Text = "17"
        Me.opt317.UseVisualStyleBackColor = True
        '
        'opt313
        '
        Me.opt313.AutoSize = True
        Me.opt313.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt313.Location = New System.Drawing.Point(6, 138)
        Me.opt313.Name = "opt313"
        Me.opt313.Size = New System.Drawing.Size(52, 24)
        Me.opt313.TabIndex = 9
        Me.opt313.TabStop = True
        Me.opt313.Text = "13"
        Me.opt313.UseVisualStyleBackColor = True
        '
        'opt314
        '
        Me.opt314.AutoSize = True
        Me.opt314.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt314.Location = New System.Drawing.Point(158, 138)
        Me.opt314.Name = "opt314"
        Me.opt314.Size = New System.Drawing.Size(52, 24)
        Me.opt314.TabIndex = 8
        Me.opt314.TabStop = True
        Me.opt314.Text = "14"
        Me.opt314.UseVisualStyleBackColor = True
        '
        'opt310
        '
        Me.opt310.AutoSize = True
        Me.opt310.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt310.Location = New System.Drawing.Point(6, 105)
        Me.opt310.Name = "opt310"
        Me.opt310.Size = New System.Drawing.Size(52, 24)
        Me.opt310.TabIndex = 7
        Me.opt310.TabStop = True
        Me.opt310.Text = "10"
        Me.opt310.UseVisualStyleBackColor = True
        '
        'opt311
        '
        Me.opt311.AutoSize = True
        Me.opt311.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt311.Location = New System.Drawing.Point(158, 105)
        Me.opt311.Name = "opt311"
        Me.opt311.Size = New System.Drawing.Size(52, 24)
        Me.opt311.TabIndex = 6
        Me.opt311.TabStop = True
        Me.opt311.Text = "11"
        Me.opt311.UseVisualStyleBackColor = True
        '
        'opt307
        '
        Me.opt307.AutoSize = True
        Me.opt307.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt307.Location = New System.Drawing.Point(6, 72)
        Me.opt307.Name = "opt307"
        Me.opt307.Size = New System.Drawing.Size(41, 24)
        Me.opt307.TabIndex = 5
        Me.opt307.TabStop = True
        Me.opt307.Text = "7"
        Me.opt307.UseVisualStyleBackColor = True
        '
        'opt308
        '
        Me.opt308.AutoSize = True
        Me.opt308.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt308.Location = New System.Drawing.Point(158, 72)
        Me.opt308.Name = "opt308"
        Me.opt308.Size = New System.Drawing.Size(41, 24)
        Me.opt308.TabIndex = 4
        Me.opt308.TabStop = True
        Me.opt308.Text = "8"
        Me.opt308.UseVisualStyleBackColor = True
        '
        'opt304
        '
        Me.opt304.AutoSize = True
        Me.opt304.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt304.Location = New System.Drawing.Point(6, 39)
        Me.opt304.Name = "opt304"
        Me.opt304.Size = New System.Drawing.Size(41, 24)
        Me.opt304.TabIndex = 3
        Me.opt304.TabStop = True
        Me.opt304.Text = "4"
        Me.opt304.UseVisualStyleBackColor = True
        '
        'opt305
        '
        Me.opt305.AutoSize = True
        Me.opt305.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt305.Location = New System.Drawing.Point(158, 39)
        Me.opt305.Name = "opt305"
        Me.opt305.Size = New System.Drawing.Size(41, 24)
        Me.opt305.TabIndex = 2
        Me.opt305.TabStop = True
        Me.opt305.Text = "5"
        Me.opt305.UseVisualStyleBackColor = True
        '
        'opt302
        '
        Me.opt302.AutoSize = True
        Me.opt302.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt302.Location = New System.Drawing.Point(158, 6)
        Me.opt302.Name = "opt302"
        Me.opt302.Size = New System.Drawing.Size(41, 24)
        Me.opt302.TabIndex = 1
        Me.opt302.TabStop = True
        Me.opt302.Text = "2"
        Me.opt302.UseVisualStyleBackColor = True
        '
        'opt301
        '
        Me.opt301.AutoSize = True
        Me.opt301.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt301.Location = New System.Drawing.Point(6, 6)
        Me.opt301.Name = "opt301"
        Me.opt301.Size = New System.Drawing.Size(41, 24)
        Me.opt301.TabIndex = 0
        Me.opt301.TabStop = True
        Me.opt301.Text = "1"
        Me.opt301.UseVisualStyleBackColor = True
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.cmbEtiqueta)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(467, 54)
        Me.GroupControl4.TabIndex = 127
        Me.GroupControl4.Text = "Modelo da Etiqueta"
        '
        'cmbEtiqueta
        '
        Me.cmbEtiqueta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEtiqueta.Location = New System.Drawing.Point(2, 22)
        Me.cmbEtiqueta.Name = "cmbEtiqueta"
        Me.cmbEtiqueta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEtiqueta.Properties.Appearance.Options.UseFont = True
        Me.cmbEtiqueta.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEtiqueta.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbEtiqueta.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEtiqueta.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbEtiqueta.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEtiqueta.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbEtiqueta.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEtiqueta.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbEtiqueta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEtiqueta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbEtiqueta.Size = New System.Drawing.Size(463, 26)
        Me.cmbEtiqueta.TabIndex = 128
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(0, 54)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(467, 47)
        Me.LabelControl1.TabIndex = 128
        Me.LabelControl1.Text = "Selecione em qual etiqueta a impressão deve iniciar"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 502)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(467, 70)
        Me.PanelControl3.TabIndex = 129
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(400, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 66)
        Me.cmdCancela.TabIndex = 20
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 66)
        Me.cmdConfirma.TabIndex = 19
        Me.cmdConfirma.Text = "Imprimir"
        '
        'fraExcluir
        '
        Me.fraExcluir.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraExcluir.Controls.Add(Me.chkExcluir)
        Me.fraExcluir.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraExcluir.Location = New System.Drawing.Point(0, 462)
        Me.fraExcluir.Name = "fraExcluir"
        Me.fraExcluir.Size = New System.Drawing.Size(467, 40)
        Me.fraExcluir.TabIndex = 130
        '
        'chkExcluir
        '
        Me.chkExcluir.Location = New System.Drawing.Point(5, 8)
        Me.chkExcluir.Name = "chkExcluir"
        Me.chkExcluir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExcluir.Properties.Appearance.Options.UseFont = True
        Me.chkExcluir.Properties.Caption = "Excluir do Painel de Impressão após gerar relatório"
        Me.chkExcluir.Size = New System.Drawing.Size(456, 23)
        Me.chkExcluir.TabIndex = 19
        '
        'frmSelecionaEtiqueta
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 572)
        Me.Controls.Add(Me.fraDuasColunas)
        Me.Controls.Add(Me.fraTresColunas)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.fraExcluir)
        Me.Controls.Add(Me.PanelControl3)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelecionaEtiqueta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selecionar Modelo de Etiqueta"
        Me.fraDuasColunas.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.fraTresColunas.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.cmbEtiqueta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraExcluir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExcluir.ResumeLayout(False)
        CType(Me.chkExcluir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraDuasColunas As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents opt201 As System.Windows.Forms.RadioButton
    Friend WithEvents opt202 As System.Windows.Forms.RadioButton
    Friend WithEvents opt219 As System.Windows.Forms.RadioButton
    Friend WithEvents opt220 As System.Windows.Forms.RadioButton
    Friend WithEvents opt217 As System.Windows.Forms.RadioButton
    Friend WithEvents opt218 As System.Windows.Forms.RadioButton
    Friend WithEvents opt215 As System.Windows.Forms.RadioButton
    Friend WithEvents opt216 As System.Windows.Forms.RadioButton
    Friend WithEvents opt213 As System.Windows.Forms.RadioButton
    Friend WithEvents opt214 As System.Windows.Forms.RadioButton
    Friend WithEvents opt211 As System.Windows.Forms.RadioButton
    Friend WithEvents opt212 As System.Windows.Forms.RadioButton
    Friend WithEvents opt209 As System.Windows.Forms.RadioButton
    Friend WithEvents opt210 As System.Windows.Forms.RadioButton
    Friend WithEvents opt207 As System.Windows.Forms.RadioButton
    Friend WithEvents opt208 As System.Windows.Forms.RadioButton
    Friend WithEvents opt205 As System.Windows.Forms.RadioButton
    Friend WithEvents opt206 As System.Windows.Forms.RadioButton
    Friend WithEvents opt203 As System.Windows.Forms.RadioButton
    Friend WithEvents opt204 As System.Windows.Forms.RadioButton
    Friend WithEvents fraTresColunas As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents opt327 As System.Windows.Forms.RadioButton
    Friend WithEvents opt324 As System.Windows.Forms.RadioButton
    Friend WithEvents opt321 As System.Windows.Forms.RadioButton
    Friend WithEvents opt318 As System.Windows.Forms.RadioButton
    Friend WithEvents opt315 As System.Windows.Forms.RadioButton
    Friend WithEvents opt312 As System.Windows.Forms.RadioButton
    Friend WithEvents opt309 As System.Windows.Forms.RadioButton
    Friend WithEvents opt306 As System.Windows.Forms.RadioButton
    Friend WithEvents opt303 As System.Windows.Forms.RadioButton
    Friend WithEvents opt328 As System.Windows.Forms.RadioButton
    Friend WithEvents opt329 As System.Windows.Forms.RadioButton
    Friend WithEvents opt330 As System.Windows.Forms.RadioButton
    Friend WithEvents opt325 As System.Windows.Forms.RadioButton
    Friend WithEvents opt326 As System.Windows.Forms.RadioButton
    Friend WithEvents opt322 As System.Windows.Forms.RadioButton
    Friend WithEvents opt323 As System.Windows.Forms.RadioButton
    Friend WithEvents opt319 As System.Windows.Forms.RadioButton
    Friend WithEvents opt320 As System.Windows.Forms.RadioButton
    Friend WithEvents opt316 As System.Windows.Forms.RadioButton
    Friend WithEvents opt317 As System.Windows.Forms.RadioButton
    Friend WithEvents opt313 As System.Windows.Forms.RadioButton
    Friend WithEvents opt314 As System.Windows.Forms.RadioButton
    Friend WithEvents opt310 As System.Windows.Forms.RadioButton
    Friend WithEvents opt311 As System.Windows.Forms.RadioButton
    Friend WithEvents opt307 As System.Windows.Forms.RadioButton
    Friend WithEvents opt308 As System.Windows.Forms.RadioButton
    Friend WithEvents opt304 As System.Windows.Forms.RadioButton
    Friend WithEvents opt305 As System.Windows.Forms.RadioButton
    Friend WithEvents opt302 As System.Windows.Forms.RadioButton
    Friend WithEvents opt301 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbEtiqueta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraExcluir As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkExcluir As DevExpress.XtraEditors.CheckEdit
End Class
