<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PBNfinderMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents txtCards_15 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_14 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_13 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_12 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_10 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_09 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_08 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_06 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_05 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_04 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_02 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_01 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_00 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_11 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_07 As System.Windows.Forms.TextBox
    Public WithEvents txtCards_03 As System.Windows.Forms.TextBox
    Public WithEvents Image04 As System.Windows.Forms.PictureBox
    Public WithEvents Image03 As System.Windows.Forms.PictureBox
    Public WithEvents Image02 As System.Windows.Forms.PictureBox
    Public WithEvents Image01 As System.Windows.Forms.PictureBox
    Public WithEvents Image00 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PBNfinderMain))
        Me.txtCards_15 = New System.Windows.Forms.TextBox()
        Me.txtCards_14 = New System.Windows.Forms.TextBox()
        Me.txtCards_13 = New System.Windows.Forms.TextBox()
        Me.txtCards_12 = New System.Windows.Forms.TextBox()
        Me.txtCards_10 = New System.Windows.Forms.TextBox()
        Me.txtCards_09 = New System.Windows.Forms.TextBox()
        Me.txtCards_08 = New System.Windows.Forms.TextBox()
        Me.txtCards_06 = New System.Windows.Forms.TextBox()
        Me.txtCards_05 = New System.Windows.Forms.TextBox()
        Me.txtCards_04 = New System.Windows.Forms.TextBox()
        Me.txtCards_02 = New System.Windows.Forms.TextBox()
        Me.txtCards_01 = New System.Windows.Forms.TextBox()
        Me.txtCards_00 = New System.Windows.Forms.TextBox()
        Me.txtCards_11 = New System.Windows.Forms.TextBox()
        Me.txtCards_07 = New System.Windows.Forms.TextBox()
        Me.txtCards_03 = New System.Windows.Forms.TextBox()
        Me.Image04 = New System.Windows.Forms.PictureBox()
        Me.Image03 = New System.Windows.Forms.PictureBox()
        Me.Image02 = New System.Windows.Forms.PictureBox()
        Me.Image01 = New System.Windows.Forms.PictureBox()
        Me.Image00 = New System.Windows.Forms.PictureBox()
        Me.dlgSelectFolderPBN = New System.Windows.Forms.FolderBrowserDialog()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.ListBoxFoundSearchedDeal = New System.Windows.Forms.ListBox()
        Me.cmdStartFolder = New System.Windows.Forms.Button()
        Me.cmdSearchForPBN = New System.Windows.Forms.Button()
        Me.cmdSearchForDeal = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RB_all = New System.Windows.Forms.RadioButton()
        Me.RB_tf = New System.Windows.Forms.RadioButton()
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
        Me.Image24 = New System.Windows.Forms.PictureBox()
        Me.Image23 = New System.Windows.Forms.PictureBox()
        Me.Image22 = New System.Windows.Forms.PictureBox()
        Me.Image21 = New System.Windows.Forms.PictureBox()
        Me.Image20 = New System.Windows.Forms.PictureBox()
        Me.cmdCheckInputData = New System.Windows.Forms.Button()
        Me.ListBoxAllFoundPBNfiles = New System.Windows.Forms.CheckedListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTopFolder = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RB_WildCardOn = New System.Windows.Forms.RadioButton()
        Me.CB_pips = New System.Windows.Forms.CheckBox()
        Me.CB_honors = New System.Windows.Forms.CheckBox()
        Me.RB_WildCardOff = New System.Windows.Forms.RadioButton()
        Me.cmdSearchDealRead = New System.Windows.Forms.Button()
        Me.cmdSearchDealSave = New System.Windows.Forms.Button()
        Me.CB_SuitLlengths = New System.Windows.Forms.CheckBox()
        CType(Me.Image04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Image24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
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
        Me.txtCards_15.Location = New System.Drawing.Point(41, 403)
        Me.txtCards_15.MaxLength = 0
        Me.txtCards_15.Name = "txtCards_15"
        Me.txtCards_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_15.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_15.TabIndex = 19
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
        Me.txtCards_14.Location = New System.Drawing.Point(41, 378)
        Me.txtCards_14.MaxLength = 0
        Me.txtCards_14.Name = "txtCards_14"
        Me.txtCards_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_14.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_14.TabIndex = 18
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
        Me.txtCards_13.Location = New System.Drawing.Point(41, 353)
        Me.txtCards_13.MaxLength = 0
        Me.txtCards_13.Name = "txtCards_13"
        Me.txtCards_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_13.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_13.TabIndex = 17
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
        Me.txtCards_12.Location = New System.Drawing.Point(41, 328)
        Me.txtCards_12.MaxLength = 0
        Me.txtCards_12.Name = "txtCards_12"
        Me.txtCards_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_12.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_12.TabIndex = 16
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
        Me.txtCards_10.Location = New System.Drawing.Point(177, 480)
        Me.txtCards_10.MaxLength = 0
        Me.txtCards_10.Name = "txtCards_10"
        Me.txtCards_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_10.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_10.TabIndex = 14
        Me.txtCards_10.Text = "AKQJT98765432"
        '
        'txtCards_09
        '
        Me.txtCards_09.AcceptsReturn = True
        Me.txtCards_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_09.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_09.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_09.Location = New System.Drawing.Point(177, 455)
        Me.txtCards_09.MaxLength = 0
        Me.txtCards_09.Name = "txtCards_09"
        Me.txtCards_09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_09.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_09.TabIndex = 13
        Me.txtCards_09.Text = "AKQJT98765432"
        '
        'txtCards_08
        '
        Me.txtCards_08.AcceptsReturn = True
        Me.txtCards_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_08.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_08.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_08.Location = New System.Drawing.Point(177, 430)
        Me.txtCards_08.MaxLength = 0
        Me.txtCards_08.Name = "txtCards_08"
        Me.txtCards_08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_08.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_08.TabIndex = 12
        Me.txtCards_08.Text = "AKQJT98765432"
        '
        'txtCards_06
        '
        Me.txtCards_06.AcceptsReturn = True
        Me.txtCards_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_06.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_06.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_06.Location = New System.Drawing.Point(258, 378)
        Me.txtCards_06.MaxLength = 0
        Me.txtCards_06.Name = "txtCards_06"
        Me.txtCards_06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_06.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_06.TabIndex = 10
        Me.txtCards_06.Text = "AKQJT98765432"
        '
        'txtCards_05
        '
        Me.txtCards_05.AcceptsReturn = True
        Me.txtCards_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_05.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_05.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_05.Location = New System.Drawing.Point(258, 353)
        Me.txtCards_05.MaxLength = 0
        Me.txtCards_05.Name = "txtCards_05"
        Me.txtCards_05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_05.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_05.TabIndex = 9
        Me.txtCards_05.Text = "AKQJT98765432"
        '
        'txtCards_04
        '
        Me.txtCards_04.AcceptsReturn = True
        Me.txtCards_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_04.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_04.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_04.Location = New System.Drawing.Point(258, 328)
        Me.txtCards_04.MaxLength = 0
        Me.txtCards_04.Name = "txtCards_04"
        Me.txtCards_04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_04.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_04.TabIndex = 8
        Me.txtCards_04.Text = "AKQJT98765432"
        '
        'txtCards_02
        '
        Me.txtCards_02.AcceptsReturn = True
        Me.txtCards_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_02.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_02.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_02.Location = New System.Drawing.Point(177, 275)
        Me.txtCards_02.MaxLength = 0
        Me.txtCards_02.Name = "txtCards_02"
        Me.txtCards_02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_02.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_02.TabIndex = 6
        Me.txtCards_02.Text = "AKQJT98765432"
        '
        'txtCards_01
        '
        Me.txtCards_01.AcceptsReturn = True
        Me.txtCards_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_01.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_01.Location = New System.Drawing.Point(177, 250)
        Me.txtCards_01.MaxLength = 0
        Me.txtCards_01.Name = "txtCards_01"
        Me.txtCards_01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_01.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_01.TabIndex = 5
        Me.txtCards_01.Text = "AKQJT98765432"
        '
        'txtCards_00
        '
        Me.txtCards_00.AcceptsReturn = True
        Me.txtCards_00.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_00.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_00.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_00.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_00.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.txtCards_00.Location = New System.Drawing.Point(177, 225)
        Me.txtCards_00.MaxLength = 0
        Me.txtCards_00.Name = "txtCards_00"
        Me.txtCards_00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_00.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_00.TabIndex = 4
        Me.txtCards_00.Text = "AKQJT98765432"
        '
        'txtCards_11
        '
        Me.txtCards_11.AcceptsReturn = True
        Me.txtCards_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_11.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_11.Location = New System.Drawing.Point(177, 505)
        Me.txtCards_11.MaxLength = 0
        Me.txtCards_11.Name = "txtCards_11"
        Me.txtCards_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_11.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_11.TabIndex = 15
        Me.txtCards_11.Text = "AKQJT98765432"
        '
        'txtCards_07
        '
        Me.txtCards_07.AcceptsReturn = True
        Me.txtCards_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_07.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_07.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_07.Location = New System.Drawing.Point(258, 403)
        Me.txtCards_07.MaxLength = 0
        Me.txtCards_07.Name = "txtCards_07"
        Me.txtCards_07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_07.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_07.TabIndex = 11
        Me.txtCards_07.Text = "AKQJT98765432"
        '
        'txtCards_03
        '
        Me.txtCards_03.AcceptsReturn = True
        Me.txtCards_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_03.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_03.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_03.Location = New System.Drawing.Point(177, 300)
        Me.txtCards_03.MaxLength = 0
        Me.txtCards_03.Name = "txtCards_03"
        Me.txtCards_03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_03.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_03.TabIndex = 7
        Me.txtCards_03.Text = "AKQJT98765432"
        '
        'Image04
        '
        Me.Image04.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image04.Image = CType(resources.GetObject("Image04.Image"), System.Drawing.Image)
        Me.Image04.Location = New System.Drawing.Point(41, 207)
        Me.Image04.Name = "Image04"
        Me.Image04.Size = New System.Drawing.Size(102, 115)
        Me.Image04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image04.TabIndex = 38
        Me.Image04.TabStop = False
        '
        'Image03
        '
        Me.Image03.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image03.Image = CType(resources.GetObject("Image03.Image"), System.Drawing.Image)
        Me.Image03.Location = New System.Drawing.Point(16, 328)
        Me.Image03.Name = "Image03"
        Me.Image03.Size = New System.Drawing.Size(18, 94)
        Me.Image03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image03.TabIndex = 39
        Me.Image03.TabStop = False
        '
        'Image02
        '
        Me.Image02.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image02.Image = CType(resources.GetObject("Image02.Image"), System.Drawing.Image)
        Me.Image02.Location = New System.Drawing.Point(152, 430)
        Me.Image02.Name = "Image02"
        Me.Image02.Size = New System.Drawing.Size(18, 94)
        Me.Image02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image02.TabIndex = 40
        Me.Image02.TabStop = False
        '
        'Image01
        '
        Me.Image01.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image01.Image = CType(resources.GetObject("Image01.Image"), System.Drawing.Image)
        Me.Image01.Location = New System.Drawing.Point(233, 328)
        Me.Image01.Name = "Image01"
        Me.Image01.Size = New System.Drawing.Size(18, 94)
        Me.Image01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image01.TabIndex = 41
        Me.Image01.TabStop = False
        '
        'Image00
        '
        Me.Image00.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image00.Image = CType(resources.GetObject("Image00.Image"), System.Drawing.Image)
        Me.Image00.Location = New System.Drawing.Point(152, 225)
        Me.Image00.Name = "Image00"
        Me.Image00.Size = New System.Drawing.Size(18, 94)
        Me.Image00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image00.TabIndex = 42
        Me.Image00.TabStop = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(12, 670)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(1225, 13)
        Me.ProgressBar.TabIndex = 44
        '
        'ListBoxFoundSearchedDeal
        '
        Me.ListBoxFoundSearchedDeal.FormattingEnabled = True
        Me.ListBoxFoundSearchedDeal.ItemHeight = 16
        Me.ListBoxFoundSearchedDeal.Location = New System.Drawing.Point(5, 532)
        Me.ListBoxFoundSearchedDeal.Name = "ListBoxFoundSearchedDeal"
        Me.ListBoxFoundSearchedDeal.Size = New System.Drawing.Size(1232, 132)
        Me.ListBoxFoundSearchedDeal.TabIndex = 46
        Me.ListBoxFoundSearchedDeal.Visible = False
        '
        'cmdStartFolder
        '
        Me.cmdStartFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdStartFolder.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdStartFolder.Location = New System.Drawing.Point(16, 33)
        Me.cmdStartFolder.Name = "cmdStartFolder"
        Me.cmdStartFolder.Size = New System.Drawing.Size(389, 31)
        Me.cmdStartFolder.TabIndex = 47
        Me.cmdStartFolder.Text = "Select Start Folder"
        Me.cmdStartFolder.UseVisualStyleBackColor = False
        '
        'cmdSearchForPBN
        '
        Me.cmdSearchForPBN.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdSearchForPBN.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdSearchForPBN.Location = New System.Drawing.Point(16, 96)
        Me.cmdSearchForPBN.Name = "cmdSearchForPBN"
        Me.cmdSearchForPBN.Size = New System.Drawing.Size(389, 31)
        Me.cmdSearchForPBN.TabIndex = 48
        Me.cmdSearchForPBN.Text = "Search for PBN Files"
        Me.cmdSearchForPBN.UseVisualStyleBackColor = False
        '
        'cmdSearchForDeal
        '
        Me.cmdSearchForDeal.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSearchForDeal.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdSearchForDeal.Location = New System.Drawing.Point(16, 170)
        Me.cmdSearchForDeal.Name = "cmdSearchForDeal"
        Me.cmdSearchForDeal.Size = New System.Drawing.Size(389, 31)
        Me.cmdSearchForDeal.TabIndex = 49
        Me.cmdSearchForDeal.Text = "Search for Bridge Deal"
        Me.cmdSearchForDeal.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.RB_all)
        Me.GroupBox1.Controls.Add(Me.RB_tf)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(389, 32)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'RB_all
        '
        Me.RB_all.AutoSize = True
        Me.RB_all.Checked = True
        Me.RB_all.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RB_all.Location = New System.Drawing.Point(25, 10)
        Me.RB_all.Name = "RB_all"
        Me.RB_all.Size = New System.Drawing.Size(170, 20)
        Me.RB_all.TabIndex = 1
        Me.RB_all.TabStop = True
        Me.RB_all.Text = "Include Subfolders"
        Me.RB_all.UseVisualStyleBackColor = True
        '
        'RB_tf
        '
        Me.RB_tf.AutoSize = True
        Me.RB_tf.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RB_tf.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RB_tf.Location = New System.Drawing.Point(226, 10)
        Me.RB_tf.Name = "RB_tf"
        Me.RB_tf.Size = New System.Drawing.Size(146, 20)
        Me.RB_tf.TabIndex = 0
        Me.RB_tf.TabStop = True
        Me.RB_tf.Text = "Top Folder Only"
        Me.RB_tf.UseVisualStyleBackColor = False
        '
        'txtCards_35
        '
        Me.txtCards_35.AcceptsReturn = True
        Me.txtCards_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtCards_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCards_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCards_35.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCards_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCards_35.Location = New System.Drawing.Point(471, 403)
        Me.txtCards_35.MaxLength = 0
        Me.txtCards_35.Name = "txtCards_35"
        Me.txtCards_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_35.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_35.TabIndex = 66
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
        Me.txtCards_34.Location = New System.Drawing.Point(471, 378)
        Me.txtCards_34.MaxLength = 0
        Me.txtCards_34.Name = "txtCards_34"
        Me.txtCards_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_34.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_34.TabIndex = 65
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
        Me.txtCards_33.Location = New System.Drawing.Point(471, 353)
        Me.txtCards_33.MaxLength = 0
        Me.txtCards_33.Name = "txtCards_33"
        Me.txtCards_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_33.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_33.TabIndex = 64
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
        Me.txtCards_32.Location = New System.Drawing.Point(471, 328)
        Me.txtCards_32.MaxLength = 0
        Me.txtCards_32.Name = "txtCards_32"
        Me.txtCards_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_32.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_32.TabIndex = 63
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
        Me.txtCards_30.Location = New System.Drawing.Point(607, 480)
        Me.txtCards_30.MaxLength = 0
        Me.txtCards_30.Name = "txtCards_30"
        Me.txtCards_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_30.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_30.TabIndex = 61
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
        Me.txtCards_29.Location = New System.Drawing.Point(607, 455)
        Me.txtCards_29.MaxLength = 0
        Me.txtCards_29.Name = "txtCards_29"
        Me.txtCards_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_29.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_29.TabIndex = 60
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
        Me.txtCards_28.Location = New System.Drawing.Point(607, 430)
        Me.txtCards_28.MaxLength = 0
        Me.txtCards_28.Name = "txtCards_28"
        Me.txtCards_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_28.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_28.TabIndex = 59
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
        Me.txtCards_26.Location = New System.Drawing.Point(688, 378)
        Me.txtCards_26.MaxLength = 0
        Me.txtCards_26.Name = "txtCards_26"
        Me.txtCards_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_26.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_26.TabIndex = 57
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
        Me.txtCards_25.Location = New System.Drawing.Point(688, 353)
        Me.txtCards_25.MaxLength = 0
        Me.txtCards_25.Name = "txtCards_25"
        Me.txtCards_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_25.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_25.TabIndex = 56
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
        Me.txtCards_24.Location = New System.Drawing.Point(688, 328)
        Me.txtCards_24.MaxLength = 0
        Me.txtCards_24.Name = "txtCards_24"
        Me.txtCards_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_24.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_24.TabIndex = 55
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
        Me.txtCards_22.Location = New System.Drawing.Point(607, 275)
        Me.txtCards_22.MaxLength = 0
        Me.txtCards_22.Name = "txtCards_22"
        Me.txtCards_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_22.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_22.TabIndex = 53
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
        Me.txtCards_21.Location = New System.Drawing.Point(607, 250)
        Me.txtCards_21.MaxLength = 0
        Me.txtCards_21.Name = "txtCards_21"
        Me.txtCards_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_21.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_21.TabIndex = 52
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
        Me.txtCards_20.Location = New System.Drawing.Point(607, 225)
        Me.txtCards_20.MaxLength = 0
        Me.txtCards_20.Name = "txtCards_20"
        Me.txtCards_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_20.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_20.TabIndex = 51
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
        Me.txtCards_31.Location = New System.Drawing.Point(607, 505)
        Me.txtCards_31.MaxLength = 0
        Me.txtCards_31.Name = "txtCards_31"
        Me.txtCards_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_31.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_31.TabIndex = 62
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
        Me.txtCards_27.Location = New System.Drawing.Point(688, 403)
        Me.txtCards_27.MaxLength = 0
        Me.txtCards_27.Name = "txtCards_27"
        Me.txtCards_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_27.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_27.TabIndex = 58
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
        Me.txtCards_23.Location = New System.Drawing.Point(607, 300)
        Me.txtCards_23.MaxLength = 0
        Me.txtCards_23.Name = "txtCards_23"
        Me.txtCards_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCards_23.Size = New System.Drawing.Size(165, 19)
        Me.txtCards_23.TabIndex = 54
        Me.txtCards_23.Text = "AKQJT98765432"
        '
        'Image24
        '
        Me.Image24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image24.Image = CType(resources.GetObject("Image24.Image"), System.Drawing.Image)
        Me.Image24.Location = New System.Drawing.Point(462, 207)
        Me.Image24.Name = "Image24"
        Me.Image24.Size = New System.Drawing.Size(102, 115)
        Me.Image24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image24.TabIndex = 67
        Me.Image24.TabStop = False
        '
        'Image23
        '
        Me.Image23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image23.Image = CType(resources.GetObject("Image23.Image"), System.Drawing.Image)
        Me.Image23.Location = New System.Drawing.Point(446, 328)
        Me.Image23.Name = "Image23"
        Me.Image23.Size = New System.Drawing.Size(18, 94)
        Me.Image23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image23.TabIndex = 68
        Me.Image23.TabStop = False
        '
        'Image22
        '
        Me.Image22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image22.Image = CType(resources.GetObject("Image22.Image"), System.Drawing.Image)
        Me.Image22.Location = New System.Drawing.Point(582, 430)
        Me.Image22.Name = "Image22"
        Me.Image22.Size = New System.Drawing.Size(18, 94)
        Me.Image22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image22.TabIndex = 69
        Me.Image22.TabStop = False
        '
        'Image21
        '
        Me.Image21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image21.Image = CType(resources.GetObject("Image21.Image"), System.Drawing.Image)
        Me.Image21.Location = New System.Drawing.Point(663, 328)
        Me.Image21.Name = "Image21"
        Me.Image21.Size = New System.Drawing.Size(18, 94)
        Me.Image21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image21.TabIndex = 70
        Me.Image21.TabStop = False
        '
        'Image20
        '
        Me.Image20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image20.Image = CType(resources.GetObject("Image20.Image"), System.Drawing.Image)
        Me.Image20.Location = New System.Drawing.Point(582, 225)
        Me.Image20.Name = "Image20"
        Me.Image20.Size = New System.Drawing.Size(18, 94)
        Me.Image20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image20.TabIndex = 71
        Me.Image20.TabStop = False
        '
        'cmdCheckInputData
        '
        Me.cmdCheckInputData.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdCheckInputData.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdCheckInputData.Location = New System.Drawing.Point(16, 4)
        Me.cmdCheckInputData.Name = "cmdCheckInputData"
        Me.cmdCheckInputData.Size = New System.Drawing.Size(389, 31)
        Me.cmdCheckInputData.TabIndex = 72
        Me.cmdCheckInputData.Text = "First Check that Input Data is Correct"
        Me.cmdCheckInputData.UseVisualStyleBackColor = False
        '
        'ListBoxAllFoundPBNfiles
        '
        Me.ListBoxAllFoundPBNfiles.FormattingEnabled = True
        Me.ListBoxAllFoundPBNfiles.Location = New System.Drawing.Point(427, 36)
        Me.ListBoxAllFoundPBNfiles.Name = "ListBoxAllFoundPBNfiles"
        Me.ListBoxAllFoundPBNfiles.ScrollAlwaysVisible = True
        Me.ListBoxAllFoundPBNfiles.Size = New System.Drawing.Size(805, 633)
        Me.ListBoxAllFoundPBNfiles.TabIndex = 73
        Me.ListBoxAllFoundPBNfiles.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(424, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Top Folder: "
        Me.Label1.Visible = False
        '
        'txtTopFolder
        '
        Me.txtTopFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtTopFolder.Location = New System.Drawing.Point(534, 8)
        Me.txtTopFolder.Name = "txtTopFolder"
        Me.txtTopFolder.Size = New System.Drawing.Size(698, 22)
        Me.txtTopFolder.TabIndex = 75
        Me.txtTopFolder.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.RB_WildCardOn)
        Me.GroupBox2.Controls.Add(Me.CB_pips)
        Me.GroupBox2.Controls.Add(Me.CB_honors)
        Me.GroupBox2.Controls.Add(Me.RB_WildCardOff)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(389, 45)
        Me.GroupBox2.TabIndex = 51
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wild Cards"
        '
        'RB_WildCardOn
        '
        Me.RB_WildCardOn.AutoSize = True
        Me.RB_WildCardOn.Checked = True
        Me.RB_WildCardOn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RB_WildCardOn.Location = New System.Drawing.Point(20, 15)
        Me.RB_WildCardOn.Name = "RB_WildCardOn"
        Me.RB_WildCardOn.Size = New System.Drawing.Size(170, 20)
        Me.RB_WildCardOn.TabIndex = 4
        Me.RB_WildCardOn.TabStop = True
        Me.RB_WildCardOn.Text = "Honors and/or Pips"
        Me.RB_WildCardOn.UseVisualStyleBackColor = True
        Me.RB_WildCardOn.Visible = False
        '
        'CB_pips
        '
        Me.CB_pips.AutoSize = True
        Me.CB_pips.Location = New System.Drawing.Point(313, 14)
        Me.CB_pips.Name = "CB_pips"
        Me.CB_pips.Size = New System.Drawing.Size(59, 20)
        Me.CB_pips.TabIndex = 3
        Me.CB_pips.Text = "Pips"
        Me.CB_pips.UseVisualStyleBackColor = True
        '
        'CB_honors
        '
        Me.CB_honors.AutoSize = True
        Me.CB_honors.Location = New System.Drawing.Point(226, 14)
        Me.CB_honors.Name = "CB_honors"
        Me.CB_honors.Size = New System.Drawing.Size(75, 20)
        Me.CB_honors.TabIndex = 2
        Me.CB_honors.Text = "Honors"
        Me.CB_honors.UseVisualStyleBackColor = True
        '
        'RB_WildCardOff
        '
        Me.RB_WildCardOff.AutoSize = True
        Me.RB_WildCardOff.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RB_WildCardOff.Location = New System.Drawing.Point(20, 16)
        Me.RB_WildCardOff.Name = "RB_WildCardOff"
        Me.RB_WildCardOff.Size = New System.Drawing.Size(186, 20)
        Me.RB_WildCardOff.TabIndex = 1
        Me.RB_WildCardOff.Text = "No Wild Cards in Use"
        Me.RB_WildCardOff.UseVisualStyleBackColor = True
        '
        'cmdSearchDealRead
        '
        Me.cmdSearchDealRead.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdSearchDealRead.Location = New System.Drawing.Point(14, 428)
        Me.cmdSearchDealRead.Name = "cmdSearchDealRead"
        Me.cmdSearchDealRead.Size = New System.Drawing.Size(121, 46)
        Me.cmdSearchDealRead.TabIndex = 76
        Me.cmdSearchDealRead.Text = "Read Saved Search Deal"
        Me.cmdSearchDealRead.UseVisualStyleBackColor = False
        '
        'cmdSearchDealSave
        '
        Me.cmdSearchDealSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdSearchDealSave.Location = New System.Drawing.Point(14, 476)
        Me.cmdSearchDealSave.Name = "cmdSearchDealSave"
        Me.cmdSearchDealSave.Size = New System.Drawing.Size(121, 49)
        Me.cmdSearchDealSave.TabIndex = 77
        Me.cmdSearchDealSave.Text = "Save Current Search Deal"
        Me.cmdSearchDealSave.UseVisualStyleBackColor = False
        '
        'CB_SuitLlengths
        '
        Me.CB_SuitLlengths.AutoSize = True
        Me.CB_SuitLlengths.BackColor = System.Drawing.Color.Fuchsia
        Me.CB_SuitLlengths.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SuitLlengths.ForeColor = System.Drawing.Color.White
        Me.CB_SuitLlengths.Location = New System.Drawing.Point(152, 199)
        Me.CB_SuitLlengths.Name = "CB_SuitLlengths"
        Me.CB_SuitLlengths.Size = New System.Drawing.Size(163, 20)
        Me.CB_SuitLlengths.TabIndex = 78
        Me.CB_SuitLlengths.Text = "Only Suit Lengths"
        Me.CB_SuitLlengths.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CB_SuitLlengths.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.CB_SuitLlengths.UseVisualStyleBackColor = False
        Me.CB_SuitLlengths.Visible = False
        '
        'PBNfinderMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1244, 695)
        Me.Controls.Add(Me.CB_SuitLlengths)
        Me.Controls.Add(Me.cmdSearchDealSave)
        Me.Controls.Add(Me.cmdSearchDealRead)
        Me.Controls.Add(Me.cmdSearchForPBN)
        Me.Controls.Add(Me.cmdSearchForDeal)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtTopFolder)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBoxAllFoundPBNfiles)
        Me.Controls.Add(Me.cmdCheckInputData)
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
        Me.Controls.Add(Me.Image24)
        Me.Controls.Add(Me.Image23)
        Me.Controls.Add(Me.Image22)
        Me.Controls.Add(Me.Image21)
        Me.Controls.Add(Me.Image20)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdStartFolder)
        Me.Controls.Add(Me.ListBoxFoundSearchedDeal)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.txtCards_15)
        Me.Controls.Add(Me.txtCards_14)
        Me.Controls.Add(Me.txtCards_13)
        Me.Controls.Add(Me.txtCards_12)
        Me.Controls.Add(Me.txtCards_10)
        Me.Controls.Add(Me.txtCards_09)
        Me.Controls.Add(Me.txtCards_08)
        Me.Controls.Add(Me.txtCards_06)
        Me.Controls.Add(Me.txtCards_05)
        Me.Controls.Add(Me.txtCards_04)
        Me.Controls.Add(Me.txtCards_02)
        Me.Controls.Add(Me.txtCards_01)
        Me.Controls.Add(Me.txtCards_00)
        Me.Controls.Add(Me.txtCards_11)
        Me.Controls.Add(Me.txtCards_07)
        Me.Controls.Add(Me.txtCards_03)
        Me.Controls.Add(Me.Image04)
        Me.Controls.Add(Me.Image03)
        Me.Controls.Add(Me.Image02)
        Me.Controls.Add(Me.Image01)
        Me.Controls.Add(Me.Image00)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(13, 782)
        Me.Name = "PBNfinderMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find Bridge Hands  in selected PBN-files. Copyright Jon Q Example, Exampletown, Exampleland, 2021"
        CType(Me.Image04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Image24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dlgSelectFolderPBN As FolderBrowserDialog
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents ListBoxFoundSearchedDeal As ListBox
    Friend WithEvents cmdStartFolder As Button
    Friend WithEvents cmdSearchForPBN As Button
    Friend WithEvents cmdSearchForDeal As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RB_all As RadioButton
    Friend WithEvents RB_tf As RadioButton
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
    Public WithEvents Image24 As PictureBox
    Public WithEvents Image23 As PictureBox
    Public WithEvents Image22 As PictureBox
    Public WithEvents Image21 As PictureBox
    Public WithEvents Image20 As PictureBox
    Friend WithEvents cmdCheckInputData As Button
    Friend WithEvents ListBoxAllFoundPBNfiles As CheckedListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtTopFolder As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CB_pips As CheckBox
    Friend WithEvents CB_honors As CheckBox
    Friend WithEvents RB_WildCardOff As RadioButton
    Friend WithEvents RB_WildCardOn As RadioButton
    Friend WithEvents cmdSearchDealRead As Button
    Friend WithEvents cmdSearchDealSave As Button
    Friend WithEvents CB_SuitLlengths As CheckBox
End Class
