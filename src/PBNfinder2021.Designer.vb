<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PBNfinder2021
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PBNfinder2021))
        Me.txtCards_15 = New System.Windows.Forms.TextBox()
        Me.txtCards_14 = New System.Windows.Forms.TextBox()
        Me.txtCards_13 = New System.Windows.Forms.TextBox()
        Me.txtCards_12 = New System.Windows.Forms.TextBox()
        Me.txtCards_10 = New System.Windows.Forms.TextBox()
        Me.txtCards_9 = New System.Windows.Forms.TextBox()
        Me.txtCards_8 = New System.Windows.Forms.TextBox()
        Me.txtCards_6 = New System.Windows.Forms.TextBox()
        Me.txtCards_5 = New System.Windows.Forms.TextBox()
        Me.txtCards_4 = New System.Windows.Forms.TextBox()
        Me.txtCards_2 = New System.Windows.Forms.TextBox()
        Me.txtCards_1 = New System.Windows.Forms.TextBox()
        Me.txtCards_0 = New System.Windows.Forms.TextBox()
        Me.txtCards_11 = New System.Windows.Forms.TextBox()
        Me.txtCards_7 = New System.Windows.Forms.TextBox()
        Me.txtCards_3 = New System.Windows.Forms.TextBox()
        Me.Image0 = New System.Windows.Forms.PictureBox()
        Me.Image4 = New System.Windows.Forms.PictureBox()
        Me.image3 = New System.Windows.Forms.PictureBox()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.txtCards_35 = New System.Windows.Forms.TextBox()
        Me.txtCards_34 = New System.Windows.Forms.TextBox()
        Me.txtCards_33 = New System.Windows.Forms.TextBox()
        Me.txtCards_32 = New System.Windows.Forms.TextBox()
        Me.txtCards_30 = New System.Windows.Forms.TextBox()
        Me.txtCards_29 = New System.Windows.Forms.TextBox()
        Me.txtCards_28 = New System.Windows.Forms.TextBox()
        Me.txtCards_26 = New System.Windows.Forms.TextBox()
        Me.txtCards_25 = New System.Windows.Forms.TextBox()
        Me.txtCards_24 = New System.Windows.Forms.TextBox()
        Me.txtCards_22 = New System.Windows.Forms.TextBox()
        Me.txtCards_21 = New System.Windows.Forms.TextBox()
        Me.txtCards_20 = New System.Windows.Forms.TextBox()
        Me.txtCards_31 = New System.Windows.Forms.TextBox()
        Me.txtCards_27 = New System.Windows.Forms.TextBox()
        Me.txtCards_23 = New System.Windows.Forms.TextBox()
        Me.Image20 = New System.Windows.Forms.PictureBox()
        Me.image24 = New System.Windows.Forms.PictureBox()
        Me.image23 = New System.Windows.Forms.PictureBox()
        Me.image22 = New System.Windows.Forms.PictureBox()
        Me.image21 = New System.Windows.Forms.PictureBox()
        Me.cmdSelectFolder = New System.Windows.Forms.Button()
        Me.cmdStartSearch = New System.Windows.Forms.Button()
        Me.cmdSearchForDeal = New System.Windows.Forms.Button()
        Me.cmdReStart = New System.Windows.Forms.Button()
        Me.dlgSelectFolderPBN = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RB_all = New System.Windows.Forms.RadioButton()
        Me.RB_small = New System.Windows.Forms.RadioButton()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.TBStartingFolder = New System.Windows.Forms.TextBox()
        Me.ListBoxFoundFiles = New System.Windows.Forms.CheckedListBox()
        Me.cmdCheckInputData = New System.Windows.Forms.Button()
        CType(Me.Image0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCards_15
        '
        Me.txtCards_15.AcceptsReturn = True
        Me.txtCards_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_15.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_15.Location = New System.Drawing.Point(901, 285)
        Me.txtCards_15.MaxLength = 0
        Me.txtCards_15.Name = "txtCards_15"
        Me.txtCards_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_15.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_15.TabIndex = 58
        Me.txtCards_15.Text = "AKQJT98765432"
        '
        'txtCards_14
        '
        Me.txtCards_14.AcceptsReturn = True
        Me.txtCards_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_14.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_14.Location = New System.Drawing.Point(901, 257)
        Me.txtCards_14.MaxLength = 0
        Me.txtCards_14.Name = "txtCards_14"
        Me.txtCards_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_14.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_14.TabIndex = 57
        Me.txtCards_14.Text = "AKQJT98765432"
        '
        'txtCards_13
        '
        Me.txtCards_13.AcceptsReturn = True
        Me.txtCards_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_13.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_13.Location = New System.Drawing.Point(901, 228)
        Me.txtCards_13.MaxLength = 0
        Me.txtCards_13.Name = "txtCards_13"
        Me.txtCards_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_13.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_13.TabIndex = 56
        Me.txtCards_13.Text = "AKQJT98765432"
        '
        'txtCards_12
        '
        Me.txtCards_12.AcceptsReturn = True
        Me.txtCards_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_12.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_12.Location = New System.Drawing.Point(901, 199)
        Me.txtCards_12.MaxLength = 0
        Me.txtCards_12.Name = "txtCards_12"
        Me.txtCards_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_12.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_12.TabIndex = 55
        Me.txtCards_12.Text = "AKQJT98765432"
        '
        'txtCards_10
        '
        Me.txtCards_10.AcceptsReturn = True
        Me.txtCards_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_10.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_10.Location = New System.Drawing.Point(1039, 384)
        Me.txtCards_10.MaxLength = 0
        Me.txtCards_10.Name = "txtCards_10"
        Me.txtCards_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_10.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_10.TabIndex = 53
        Me.txtCards_10.Text = "AKQJT98765432"
        '
        'txtCards_9
        '
        Me.txtCards_9.AcceptsReturn = True
        Me.txtCards_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_9.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_9.Location = New System.Drawing.Point(1039, 356)
        Me.txtCards_9.MaxLength = 0
        Me.txtCards_9.Name = "txtCards_9"
        Me.txtCards_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_9.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_9.TabIndex = 52
        Me.txtCards_9.Text = "AKQJT98765432"
        '
        'txtCards_8
        '
        Me.txtCards_8.AcceptsReturn = True
        Me.txtCards_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_8.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_8.Location = New System.Drawing.Point(1039, 327)
        Me.txtCards_8.MaxLength = 0
        Me.txtCards_8.Name = "txtCards_8"
        Me.txtCards_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_8.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_8.TabIndex = 51
        Me.txtCards_8.Text = "AKQJT98765432"
        '
        'txtCards_6
        '
        Me.txtCards_6.AcceptsReturn = True
        Me.txtCards_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_6.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_6.Location = New System.Drawing.Point(1118, 257)
        Me.txtCards_6.MaxLength = 0
        Me.txtCards_6.Name = "txtCards_6"
        Me.txtCards_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_6.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_6.TabIndex = 49
        Me.txtCards_6.Text = "AKQJT98765432"
        '
        'txtCards_5
        '
        Me.txtCards_5.AcceptsReturn = True
        Me.txtCards_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_5.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_5.Location = New System.Drawing.Point(1118, 228)
        Me.txtCards_5.MaxLength = 0
        Me.txtCards_5.Name = "txtCards_5"
        Me.txtCards_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_5.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_5.TabIndex = 48
        Me.txtCards_5.Text = "AKQJT98765432"
        '
        'txtCards_4
        '
        Me.txtCards_4.AcceptsReturn = True
        Me.txtCards_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_4.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_4.Location = New System.Drawing.Point(1118, 199)
        Me.txtCards_4.MaxLength = 0
        Me.txtCards_4.Name = "txtCards_4"
        Me.txtCards_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_4.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_4.TabIndex = 47
        Me.txtCards_4.Text = "AKQJT98765432"
        '
        'txtCards_2
        '
        Me.txtCards_2.AcceptsReturn = True
        Me.txtCards_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_2.Location = New System.Drawing.Point(1039, 129)
        Me.txtCards_2.MaxLength = 0
        Me.txtCards_2.Name = "txtCards_2"
        Me.txtCards_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_2.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_2.TabIndex = 45
        Me.txtCards_2.Text = "AKQJT98765432"
        '
        'txtCards_1
        '
        Me.txtCards_1.AcceptsReturn = True
        Me.txtCards_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_1.Location = New System.Drawing.Point(1039, 101)
        Me.txtCards_1.MaxLength = 0
        Me.txtCards_1.Name = "txtCards_1"
        Me.txtCards_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_1.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_1.TabIndex = 44
        Me.txtCards_1.Text = "AKQJT98765432"
        '
        'txtCards_0
        '
        Me.txtCards_0.AcceptsReturn = True
        Me.txtCards_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_0.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_0.Location = New System.Drawing.Point(1039, 72)
        Me.txtCards_0.MaxLength = 0
        Me.txtCards_0.Name = "txtCards_0"
        Me.txtCards_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_0.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_0.TabIndex = 43
        Me.txtCards_0.Text = "AKQJT98765432"
        '
        'txtCards_11
        '
        Me.txtCards_11.AcceptsReturn = True
        Me.txtCards_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_11.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_11.Location = New System.Drawing.Point(1039, 413)
        Me.txtCards_11.MaxLength = 0
        Me.txtCards_11.Name = "txtCards_11"
        Me.txtCards_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_11.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_11.TabIndex = 54
        Me.txtCards_11.Text = "AKQJT98765432"
        '
        'txtCards_7
        '
        Me.txtCards_7.AcceptsReturn = True
        Me.txtCards_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_7.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_7.Location = New System.Drawing.Point(1118, 285)
        Me.txtCards_7.MaxLength = 0
        Me.txtCards_7.Name = "txtCards_7"
        Me.txtCards_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_7.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_7.TabIndex = 50
        Me.txtCards_7.Text = "AKQJT98765432"
        '
        'txtCards_3
        '
        Me.txtCards_3.AcceptsReturn = True
        Me.txtCards_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_3.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_3.Location = New System.Drawing.Point(1039, 158)
        Me.txtCards_3.MaxLength = 0
        Me.txtCards_3.Name = "txtCards_3"
        Me.txtCards_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_3.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_3.TabIndex = 46
        Me.txtCards_3.Text = "AKQJT98765432"
        '
        'Image0
        '
        Me.Image0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image0.Image = CType(resources.GetObject("Image0.Image"), System.Drawing.Image)
        Me.Image0.Location = New System.Drawing.Point(874, 58)
        Me.Image0.Name = "Image0"
        Me.Image0.Size = New System.Drawing.Size(118, 133)
        Me.Image0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image0.TabIndex = 59
        Me.Image0.TabStop = False
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Location = New System.Drawing.Point(876, 201)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(18, 104)
        Me.Image4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.TabIndex = 60
        Me.Image4.TabStop = False
        '
        'image3
        '
        Me.image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.image3.Image = CType(resources.GetObject("image3.Image"), System.Drawing.Image)
        Me.image3.Location = New System.Drawing.Point(1014, 329)
        Me.image3.Name = "image3"
        Me.image3.Size = New System.Drawing.Size(18, 104)
        Me.image3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.image3.TabIndex = 61
        Me.image3.TabStop = False
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(1093, 201)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(18, 104)
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.TabIndex = 62
        Me.Image2.TabStop = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(1014, 74)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(18, 104)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 63
        Me.Image1.TabStop = False
        '
        'txtCards_35
        '
        Me.txtCards_35.AcceptsReturn = True
        Me.txtCards_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_35.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_35.Location = New System.Drawing.Point(456, 285)
        Me.txtCards_35.MaxLength = 0
        Me.txtCards_35.Name = "txtCards_35"
        Me.txtCards_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_35.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_35.TabIndex = 79
        Me.txtCards_35.Text = "AKQJT98765432"
        '
        'txtCards_34
        '
        Me.txtCards_34.AcceptsReturn = True
        Me.txtCards_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_34.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_34.Location = New System.Drawing.Point(456, 257)
        Me.txtCards_34.MaxLength = 0
        Me.txtCards_34.Name = "txtCards_34"
        Me.txtCards_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_34.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_34.TabIndex = 78
        Me.txtCards_34.Text = "AKQJT98765432"
        '
        'txtCards_33
        '
        Me.txtCards_33.AcceptsReturn = True
        Me.txtCards_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_33.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_33.Location = New System.Drawing.Point(456, 228)
        Me.txtCards_33.MaxLength = 0
        Me.txtCards_33.Name = "txtCards_33"
        Me.txtCards_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_33.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_33.TabIndex = 77
        Me.txtCards_33.Text = "AKQJT98765432"
        '
        'txtCards_32
        '
        Me.txtCards_32.AcceptsReturn = True
        Me.txtCards_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_32.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_32.Location = New System.Drawing.Point(456, 199)
        Me.txtCards_32.MaxLength = 0
        Me.txtCards_32.Name = "txtCards_32"
        Me.txtCards_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_32.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_32.TabIndex = 76
        Me.txtCards_32.Text = "AKQJT98765432"
        '
        'txtCards_30
        '
        Me.txtCards_30.AcceptsReturn = True
        Me.txtCards_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_30.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_30.Location = New System.Drawing.Point(594, 384)
        Me.txtCards_30.MaxLength = 0
        Me.txtCards_30.Name = "txtCards_30"
        Me.txtCards_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_30.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_30.TabIndex = 74
        Me.txtCards_30.Text = "AKQJT98765432"
        '
        'txtCards_29
        '
        Me.txtCards_29.AcceptsReturn = True
        Me.txtCards_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_29.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_29.Location = New System.Drawing.Point(594, 356)
        Me.txtCards_29.MaxLength = 0
        Me.txtCards_29.Name = "txtCards_29"
        Me.txtCards_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_29.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_29.TabIndex = 73
        Me.txtCards_29.Text = "AKQJT98765432"
        '
        'txtCards_28
        '
        Me.txtCards_28.AcceptsReturn = True
        Me.txtCards_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_28.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_28.Location = New System.Drawing.Point(594, 327)
        Me.txtCards_28.MaxLength = 0
        Me.txtCards_28.Name = "txtCards_28"
        Me.txtCards_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_28.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_28.TabIndex = 72
        Me.txtCards_28.Text = "AKQJT98765432"
        '
        'txtCards_26
        '
        Me.txtCards_26.AcceptsReturn = True
        Me.txtCards_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_26.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_26.Location = New System.Drawing.Point(673, 257)
        Me.txtCards_26.MaxLength = 0
        Me.txtCards_26.Name = "txtCards_26"
        Me.txtCards_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_26.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_26.TabIndex = 70
        Me.txtCards_26.Text = "AKQJT98765432"
        '
        'txtCards_25
        '
        Me.txtCards_25.AcceptsReturn = True
        Me.txtCards_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_25.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_25.Location = New System.Drawing.Point(673, 228)
        Me.txtCards_25.MaxLength = 0
        Me.txtCards_25.Name = "txtCards_25"
        Me.txtCards_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_25.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_25.TabIndex = 69
        Me.txtCards_25.Text = "AKQJT98765432"
        '
        'txtCards_24
        '
        Me.txtCards_24.AcceptsReturn = True
        Me.txtCards_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_24.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_24.Location = New System.Drawing.Point(673, 199)
        Me.txtCards_24.MaxLength = 0
        Me.txtCards_24.Name = "txtCards_24"
        Me.txtCards_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_24.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_24.TabIndex = 68
        Me.txtCards_24.Text = "AKQJT98765432"
        '
        'txtCards_22
        '
        Me.txtCards_22.AcceptsReturn = True
        Me.txtCards_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_22.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_22.Location = New System.Drawing.Point(594, 129)
        Me.txtCards_22.MaxLength = 0
        Me.txtCards_22.Name = "txtCards_22"
        Me.txtCards_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_22.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_22.TabIndex = 66
        Me.txtCards_22.Text = "AKQJT98765432"
        '
        'txtCards_21
        '
        Me.txtCards_21.AcceptsReturn = True
        Me.txtCards_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_21.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_21.Location = New System.Drawing.Point(594, 101)
        Me.txtCards_21.MaxLength = 0
        Me.txtCards_21.Name = "txtCards_21"
        Me.txtCards_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_21.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_21.TabIndex = 65
        Me.txtCards_21.Text = "AKQJT98765432"
        '
        'txtCards_20
        '
        Me.txtCards_20.AcceptsReturn = True
        Me.txtCards_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_20.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_20.Location = New System.Drawing.Point(594, 72)
        Me.txtCards_20.MaxLength = 0
        Me.txtCards_20.Name = "txtCards_20"
        Me.txtCards_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_20.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_20.TabIndex = 64
        Me.txtCards_20.Text = "AKQJT98765432"
        '
        'txtCards_31
        '
        Me.txtCards_31.AcceptsReturn = True
        Me.txtCards_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_31.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_31.Location = New System.Drawing.Point(594, 413)
        Me.txtCards_31.MaxLength = 0
        Me.txtCards_31.Name = "txtCards_31"
        Me.txtCards_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_31.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_31.TabIndex = 75
        Me.txtCards_31.Text = "AKQJT98765432"
        '
        'txtCards_27
        '
        Me.txtCards_27.AcceptsReturn = True
        Me.txtCards_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_27.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_27.Location = New System.Drawing.Point(673, 285)
        Me.txtCards_27.MaxLength = 0
        Me.txtCards_27.Name = "txtCards_27"
        Me.txtCards_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_27.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_27.TabIndex = 71
        Me.txtCards_27.Text = "AKQJT98765432"
        '
        'txtCards_23
        '
        Me.txtCards_23.AcceptsReturn = True
        Me.txtCards_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_23.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_23.Location = New System.Drawing.Point(594, 158)
        Me.txtCards_23.MaxLength = 0
        Me.txtCards_23.Name = "txtCards_23"
        Me.txtCards_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_23.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_23.TabIndex = 67
        Me.txtCards_23.Text = "AKQJT98765432"
        '
        'Image20
        '
        Me.Image20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image20.Image = CType(resources.GetObject("Image20.Image"), System.Drawing.Image)
        Me.Image20.Location = New System.Drawing.Point(429, 58)
        Me.Image20.Name = "Image20"
        Me.Image20.Size = New System.Drawing.Size(118, 133)
        Me.Image20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image20.TabIndex = 80
        Me.Image20.TabStop = False
        '
        'image24
        '
        Me.image24.Cursor = System.Windows.Forms.Cursors.Default
        Me.image24.Image = CType(resources.GetObject("image24.Image"), System.Drawing.Image)
        Me.image24.Location = New System.Drawing.Point(431, 201)
        Me.image24.Name = "image24"
        Me.image24.Size = New System.Drawing.Size(18, 104)
        Me.image24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.image24.TabIndex = 81
        Me.image24.TabStop = False
        '
        'image23
        '
        Me.image23.Cursor = System.Windows.Forms.Cursors.Default
        Me.image23.Image = CType(resources.GetObject("image23.Image"), System.Drawing.Image)
        Me.image23.Location = New System.Drawing.Point(569, 329)
        Me.image23.Name = "image23"
        Me.image23.Size = New System.Drawing.Size(18, 104)
        Me.image23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.image23.TabIndex = 82
        Me.image23.TabStop = False
        '
        'image22
        '
        Me.image22.Cursor = System.Windows.Forms.Cursors.Default
        Me.image22.Image = CType(resources.GetObject("image22.Image"), System.Drawing.Image)
        Me.image22.Location = New System.Drawing.Point(648, 201)
        Me.image22.Name = "image22"
        Me.image22.Size = New System.Drawing.Size(18, 104)
        Me.image22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.image22.TabIndex = 83
        Me.image22.TabStop = False
        '
        'image21
        '
        Me.image21.Cursor = System.Windows.Forms.Cursors.Default
        Me.image21.Image = CType(resources.GetObject("image21.Image"), System.Drawing.Image)
        Me.image21.Location = New System.Drawing.Point(569, 74)
        Me.image21.Name = "image21"
        Me.image21.Size = New System.Drawing.Size(18, 104)
        Me.image21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.image21.TabIndex = 84
        Me.image21.TabStop = False
        '
        'cmdSelectFolder
        '
        Me.cmdSelectFolder.BackColor = System.Drawing.Color.Gold
        Me.cmdSelectFolder.Location = New System.Drawing.Point(21, 18)
        Me.cmdSelectFolder.Name = "cmdSelectFolder"
        Me.cmdSelectFolder.Size = New System.Drawing.Size(214, 25)
        Me.cmdSelectFolder.TabIndex = 85
        Me.cmdSelectFolder.Text = "1. Select Starting Folder"
        Me.cmdSelectFolder.UseVisualStyleBackColor = False
        '
        'cmdStartSearch
        '
        Me.cmdStartSearch.BackColor = System.Drawing.Color.Gold
        Me.cmdStartSearch.Location = New System.Drawing.Point(21, 49)
        Me.cmdStartSearch.Name = "cmdStartSearch"
        Me.cmdStartSearch.Size = New System.Drawing.Size(214, 25)
        Me.cmdStartSearch.TabIndex = 86
        Me.cmdStartSearch.Text = "2. Start Search for PBN Files"
        Me.cmdStartSearch.UseVisualStyleBackColor = False
        '
        'cmdSearchForDeal
        '
        Me.cmdSearchForDeal.BackColor = System.Drawing.Color.Gold
        Me.cmdSearchForDeal.Location = New System.Drawing.Point(21, 105)
        Me.cmdSearchForDeal.Name = "cmdSearchForDeal"
        Me.cmdSearchForDeal.Size = New System.Drawing.Size(214, 25)
        Me.cmdSearchForDeal.TabIndex = 87
        Me.cmdSearchForDeal.Text = "4. Start Search for Deal"
        Me.cmdSearchForDeal.UseVisualStyleBackColor = False
        '
        'cmdReStart
        '
        Me.cmdReStart.BackColor = System.Drawing.Color.Gold
        Me.cmdReStart.Location = New System.Drawing.Point(21, 136)
        Me.cmdReStart.Name = "cmdReStart"
        Me.cmdReStart.Size = New System.Drawing.Size(214, 25)
        Me.cmdReStart.TabIndex = 88
        Me.cmdReStart.Text = "5. Restart Selections "
        Me.cmdReStart.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gold
        Me.GroupBox1.Controls.Add(Me.RB_all)
        Me.GroupBox1.Controls.Add(Me.RB_small)
        Me.GroupBox1.Location = New System.Drawing.Point(241, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(163, 89)
        Me.GroupBox1.TabIndex = 89
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search Options"
        '
        'RB_all
        '
        Me.RB_all.AutoSize = True
        Me.RB_all.Checked = True
        Me.RB_all.Location = New System.Drawing.Point(15, 64)
        Me.RB_all.Name = "RB_all"
        Me.RB_all.Size = New System.Drawing.Size(135, 17)
        Me.RB_all.TabIndex = 1
        Me.RB_all.TabStop = True
        Me.RB_all.Text = "Include also Subfolders"
        Me.RB_all.UseVisualStyleBackColor = True
        '
        'RB_small
        '
        Me.RB_small.AutoSize = True
        Me.RB_small.Location = New System.Drawing.Point(15, 18)
        Me.RB_small.Name = "RB_small"
        Me.RB_small.Size = New System.Drawing.Size(123, 17)
        Me.RB_small.TabIndex = 0
        Me.RB_small.Text = "Only Selected Folder"
        Me.RB_small.UseVisualStyleBackColor = True
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(8, 611)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(1269, 18)
        Me.ProgressBar.TabIndex = 92
        '
        'TBStartingFolder
        '
        Me.TBStartingFolder.BackColor = System.Drawing.Color.Gold
        Me.TBStartingFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBStartingFolder.Location = New System.Drawing.Point(241, 21)
        Me.TBStartingFolder.Name = "TBStartingFolder"
        Me.TBStartingFolder.Size = New System.Drawing.Size(1036, 22)
        Me.TBStartingFolder.TabIndex = 93
        '
        'ListBoxFoundFiles
        '
        Me.ListBoxFoundFiles.FormattingEnabled = True
        Me.ListBoxFoundFiles.Location = New System.Drawing.Point(29, 172)
        Me.ListBoxFoundFiles.Name = "ListBoxFoundFiles"
        Me.ListBoxFoundFiles.Size = New System.Drawing.Size(376, 274)
        Me.ListBoxFoundFiles.TabIndex = 94
        '
        'cmdCheckInputData
        '
        Me.cmdCheckInputData.BackColor = System.Drawing.Color.Gold
        Me.cmdCheckInputData.Location = New System.Drawing.Point(21, 80)
        Me.cmdCheckInputData.Name = "cmdCheckInputData"
        Me.cmdCheckInputData.Size = New System.Drawing.Size(214, 25)
        Me.cmdCheckInputData.TabIndex = 95
        Me.cmdCheckInputData.Text = "3: Check that You Search Data is Correct"
        Me.cmdCheckInputData.UseVisualStyleBackColor = False
        '
        'PBNfinder2021
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1289, 641)
        Me.Controls.Add(Me.cmdCheckInputData)
        Me.Controls.Add(Me.ListBoxFoundFiles)
        Me.Controls.Add(Me.TBStartingFolder)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdReStart)
        Me.Controls.Add(Me.cmdSearchForDeal)
        Me.Controls.Add(Me.cmdStartSearch)
        Me.Controls.Add(Me.cmdSelectFolder)
        Me.Controls.Add(Me.txtCards_35)
        Me.Controls.Add(Me.txtCards_34)
        Me.Controls.Add(Me.txtCards_33)
        Me.Controls.Add(Me.txtCards_32)
        Me.Controls.Add(Me.txtCards_30)
        Me.Controls.Add(Me.txtCards_29)
        Me.Controls.Add(Me.txtCards_28)
        Me.Controls.Add(Me.txtCards_26)
        Me.Controls.Add(Me.txtCards_25)
        Me.Controls.Add(Me.txtCards_24)
        Me.Controls.Add(Me.txtCards_22)
        Me.Controls.Add(Me.txtCards_21)
        Me.Controls.Add(Me.txtCards_20)
        Me.Controls.Add(Me.txtCards_31)
        Me.Controls.Add(Me.txtCards_27)
        Me.Controls.Add(Me.txtCards_23)
        Me.Controls.Add(Me.Image20)
        Me.Controls.Add(Me.image24)
        Me.Controls.Add(Me.image23)
        Me.Controls.Add(Me.image22)
        Me.Controls.Add(Me.image21)
        Me.Controls.Add(Me.txtCards_15)
        Me.Controls.Add(Me.txtCards_14)
        Me.Controls.Add(Me.txtCards_13)
        Me.Controls.Add(Me.txtCards_12)
        Me.Controls.Add(Me.txtCards_10)
        Me.Controls.Add(Me.txtCards_9)
        Me.Controls.Add(Me.txtCards_8)
        Me.Controls.Add(Me.txtCards_6)
        Me.Controls.Add(Me.txtCards_5)
        Me.Controls.Add(Me.txtCards_4)
        Me.Controls.Add(Me.txtCards_2)
        Me.Controls.Add(Me.txtCards_1)
        Me.Controls.Add(Me.txtCards_0)
        Me.Controls.Add(Me.txtCards_11)
        Me.Controls.Add(Me.txtCards_7)
        Me.Controls.Add(Me.txtCards_3)
        Me.Controls.Add(Me.Image0)
        Me.Controls.Add(Me.Image4)
        Me.Controls.Add(Me.image3)
        Me.Controls.Add(Me.Image2)
        Me.Controls.Add(Me.Image1)
        Me.Name = "PBNfinder2021"
        Me.Text = "Form1"
        CType(Me.Image0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtCards_15 As TextBox
    Public WithEvents txtCards_14 As TextBox
    Public WithEvents txtCards_13 As TextBox
    Public WithEvents txtCards_12 As TextBox
    Public WithEvents txtCards_10 As TextBox
    Public WithEvents txtCards_9 As TextBox
    Public WithEvents txtCards_8 As TextBox
    Public WithEvents txtCards_6 As TextBox
    Public WithEvents txtCards_5 As TextBox
    Public WithEvents txtCards_4 As TextBox
    Public WithEvents txtCards_2 As TextBox
    Public WithEvents txtCards_1 As TextBox
    Public WithEvents txtCards_0 As TextBox
    Public WithEvents txtCards_11 As TextBox
    Public WithEvents txtCards_7 As TextBox
    Public WithEvents txtCards_3 As TextBox
    Public WithEvents Image0 As PictureBox
    Public WithEvents Image4 As PictureBox
    Public WithEvents image3 As PictureBox
    Public WithEvents Image2 As PictureBox
    Public WithEvents Image1 As PictureBox
    Public WithEvents txtCards_35 As TextBox
    Public WithEvents txtCards_34 As TextBox
    Public WithEvents txtCards_33 As TextBox
    Public WithEvents txtCards_32 As TextBox
    Public WithEvents txtCards_30 As TextBox
    Public WithEvents txtCards_29 As TextBox
    Public WithEvents txtCards_28 As TextBox
    Public WithEvents txtCards_26 As TextBox
    Public WithEvents txtCards_25 As TextBox
    Public WithEvents txtCards_24 As TextBox
    Public WithEvents txtCards_22 As TextBox
    Public WithEvents txtCards_21 As TextBox
    Public WithEvents txtCards_20 As TextBox
    Public WithEvents txtCards_31 As TextBox
    Public WithEvents txtCards_27 As TextBox
    Public WithEvents txtCards_23 As TextBox
    Public WithEvents Image20 As PictureBox
    Public WithEvents image24 As PictureBox
    Public WithEvents image23 As PictureBox
    Public WithEvents image22 As PictureBox
    Public WithEvents image21 As PictureBox
    Friend WithEvents cmdSelectFolder As Button
    Friend WithEvents cmdStartSearch As Button
    Friend WithEvents cmdSearchForDeal As Button
    Friend WithEvents cmdReStart As Button
    Friend WithEvents dlgSelectFolderPBN As FolderBrowserDialog
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RB_all As RadioButton
    Friend WithEvents RB_small As RadioButton
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents TBStartingFolder As TextBox
    Friend WithEvents ListBoxFoundFiles As CheckedListBox
    Friend WithEvents cmdCheckInputData As Button
End Class
