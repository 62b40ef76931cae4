Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pnlSelectPic = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_statusbar_v = New System.Windows.Forms.Button()
        Me.btn_switchbar_v = New System.Windows.Forms.Button()
        Me.btn_toolbar_v = New System.Windows.Forms.Button()
        Me.btn_menubar_v = New System.Windows.Forms.Button()
        Me.btn_statusbar_h = New System.Windows.Forms.Button()
        Me.btn_switchbar_h = New System.Windows.Forms.Button()
        Me.btn_toolbar_h = New System.Windows.Forms.Button()
        Me.btn_menubar_h = New System.Windows.Forms.Button()
        Me.statusbar_v = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.switchbar_v = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.toolbar_v = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.menubar_v = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.statusbar_h = New System.Windows.Forms.PictureBox()
        Me.switchbar_h = New System.Windows.Forms.PictureBox()
        Me.toolbar_h = New System.Windows.Forms.PictureBox()
        Me.menubar_h = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlSelectCol = New System.Windows.Forms.Panel()
        Me.btnCol1 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCol1 = New System.Windows.Forms.TextBox()
        Me.pnlCol1 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbTitle1 = New System.Windows.Forms.Label()
        Me.lbTitle2 = New System.Windows.Forms.Label()
        Me.lbTitle3 = New System.Windows.Forms.Label()
        Me.pnlSignature = New System.Windows.Forms.Panel()
        Me.txtWrite = New System.Windows.Forms.TextBox()
        Me.btnBuild = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.openFile_dlg = New System.Windows.Forms.OpenFileDialog()
        Me.saveFile_dlg = New System.Windows.Forms.SaveFileDialog()
        Me.color_dlg = New System.Windows.Forms.ColorDialog()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtBuildPath = New System.Windows.Forms.TextBox()
        Me.btnSavePack = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pnlSelectColor = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtColor1 = New System.Windows.Forms.TextBox()
        Me.txtColor2 = New System.Windows.Forms.TextBox()
        Me.txtColor3 = New System.Windows.Forms.TextBox()
        Me.txtColor4 = New System.Windows.Forms.TextBox()
        Me.txtColor5 = New System.Windows.Forms.TextBox()
        Me.txtColor6 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.pnlColor1 = New System.Windows.Forms.Panel()
        Me.pnlColor2 = New System.Windows.Forms.Panel()
        Me.pnlColor3 = New System.Windows.Forms.Panel()
        Me.pnlColor4 = New System.Windows.Forms.Panel()
        Me.pnlColor5 = New System.Windows.Forms.Panel()
        Me.pnlColor6 = New System.Windows.Forms.Panel()
        Me.btnColor1 = New System.Windows.Forms.Button()
        Me.btnColor2 = New System.Windows.Forms.Button()
        Me.btnColor3 = New System.Windows.Forms.Button()
        Me.btnColor4 = New System.Windows.Forms.Button()
        Me.btnColor5 = New System.Windows.Forms.Button()
        Me.btnColor6 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtColor7 = New System.Windows.Forms.TextBox()
        Me.btnColor7 = New System.Windows.Forms.Button()
        Me.pnlColor7 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtCol5 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtCol6 = New System.Windows.Forms.TextBox()
        Me.btnCol5 = New System.Windows.Forms.Button()
        Me.btnCol6 = New System.Windows.Forms.Button()
        Me.pnlCol5 = New System.Windows.Forms.Panel()
        Me.pnlCol6 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtCol7 = New System.Windows.Forms.TextBox()
        Me.txtCol8 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnCol7 = New System.Windows.Forms.Button()
        Me.btnCol8 = New System.Windows.Forms.Button()
        Me.pnlCol7 = New System.Windows.Forms.Panel()
        Me.pnlCol8 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtCol9 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnCol9 = New System.Windows.Forms.Button()
        Me.pnlCol9 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtColor8 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.btnColor8 = New System.Windows.Forms.Button()
        Me.pnlColor8 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtColor9 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.btnColor9 = New System.Windows.Forms.Button()
        Me.pnlColor9 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtCol10 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.btnCol10 = New System.Windows.Forms.Button()
        Me.pnlCol10 = New System.Windows.Forms.Panel()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.pnlSelectPic.SuspendLayout()
        CType(Me.statusbar_v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.switchbar_v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.toolbar_v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.menubar_v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusbar_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.switchbar_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.toolbar_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.menubar_h, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSelectCol.SuspendLayout()
        Me.pnlSignature.SuspendLayout()
        Me.pnlSelectColor.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlSelectPic
        '
        Me.pnlSelectPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSelectPic.Controls.Add(Me.Label16)
        Me.pnlSelectPic.Controls.Add(Me.Label15)
        Me.pnlSelectPic.Controls.Add(Me.Label14)
        Me.pnlSelectPic.Controls.Add(Me.Label13)
        Me.pnlSelectPic.Controls.Add(Me.Label12)
        Me.pnlSelectPic.Controls.Add(Me.Label11)
        Me.pnlSelectPic.Controls.Add(Me.Label10)
        Me.pnlSelectPic.Controls.Add(Me.Label9)
        Me.pnlSelectPic.Controls.Add(Me.btn_statusbar_v)
        Me.pnlSelectPic.Controls.Add(Me.btn_switchbar_v)
        Me.pnlSelectPic.Controls.Add(Me.btn_toolbar_v)
        Me.pnlSelectPic.Controls.Add(Me.btn_menubar_v)
        Me.pnlSelectPic.Controls.Add(Me.btn_statusbar_h)
        Me.pnlSelectPic.Controls.Add(Me.btn_switchbar_h)
        Me.pnlSelectPic.Controls.Add(Me.btn_toolbar_h)
        Me.pnlSelectPic.Controls.Add(Me.btn_menubar_h)
        Me.pnlSelectPic.Controls.Add(Me.statusbar_v)
        Me.pnlSelectPic.Controls.Add(Me.Label8)
        Me.pnlSelectPic.Controls.Add(Me.switchbar_v)
        Me.pnlSelectPic.Controls.Add(Me.Label7)
        Me.pnlSelectPic.Controls.Add(Me.toolbar_v)
        Me.pnlSelectPic.Controls.Add(Me.Label6)
        Me.pnlSelectPic.Controls.Add(Me.menubar_v)
        Me.pnlSelectPic.Controls.Add(Me.Label5)
        Me.pnlSelectPic.Controls.Add(Me.statusbar_h)
        Me.pnlSelectPic.Controls.Add(Me.switchbar_h)
        Me.pnlSelectPic.Controls.Add(Me.toolbar_h)
        Me.pnlSelectPic.Controls.Add(Me.menubar_h)
        Me.pnlSelectPic.Controls.Add(Me.Label4)
        Me.pnlSelectPic.Controls.Add(Me.Label3)
        Me.pnlSelectPic.Controls.Add(Me.Label2)
        Me.pnlSelectPic.Controls.Add(Me.Label1)
        Me.pnlSelectPic.Location = New System.Drawing.Point(12, 39)
        Me.pnlSelectPic.Name = "pnlSelectPic"
        Me.pnlSelectPic.Size = New System.Drawing.Size(291, 389)
        Me.pnlSelectPic.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(180, 331)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 13)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Width: 150px"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(180, 290)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Width: 120px"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(186, 246)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 13)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Width: 25px"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(186, 202)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 13)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Width: 98px"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(183, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 13)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "Height: 22px"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(183, 118)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "Height: 25px"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(183, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Height: 25px"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(183, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Height: 24px"
        '
        'btn_statusbar_v
        '
        Me.btn_statusbar_v.Location = New System.Drawing.Point(256, 321)
        Me.btn_statusbar_v.Name = "btn_statusbar_v"
        Me.btn_statusbar_v.Size = New System.Drawing.Size(32, 23)
        Me.btn_statusbar_v.TabIndex = 39
        Me.btn_statusbar_v.Text = "..."
        Me.btn_statusbar_v.UseVisualStyleBackColor = True
        '
        'btn_switchbar_v
        '
        Me.btn_switchbar_v.Location = New System.Drawing.Point(256, 280)
        Me.btn_switchbar_v.Name = "btn_switchbar_v"
        Me.btn_switchbar_v.Size = New System.Drawing.Size(32, 23)
        Me.btn_switchbar_v.TabIndex = 38
        Me.btn_switchbar_v.Text = "..."
        Me.btn_switchbar_v.UseVisualStyleBackColor = True
        '
        'btn_toolbar_v
        '
        Me.btn_toolbar_v.Location = New System.Drawing.Point(256, 236)
        Me.btn_toolbar_v.Name = "btn_toolbar_v"
        Me.btn_toolbar_v.Size = New System.Drawing.Size(32, 23)
        Me.btn_toolbar_v.TabIndex = 37
        Me.btn_toolbar_v.Text = "..."
        Me.btn_toolbar_v.UseVisualStyleBackColor = True
        '
        'btn_menubar_v
        '
        Me.btn_menubar_v.Location = New System.Drawing.Point(256, 192)
        Me.btn_menubar_v.Name = "btn_menubar_v"
        Me.btn_menubar_v.Size = New System.Drawing.Size(32, 23)
        Me.btn_menubar_v.TabIndex = 36
        Me.btn_menubar_v.Text = "..."
        Me.btn_menubar_v.UseVisualStyleBackColor = True
        '
        'btn_statusbar_h
        '
        Me.btn_statusbar_h.Location = New System.Drawing.Point(256, 149)
        Me.btn_statusbar_h.Name = "btn_statusbar_h"
        Me.btn_statusbar_h.Size = New System.Drawing.Size(32, 23)
        Me.btn_statusbar_h.TabIndex = 35
        Me.btn_statusbar_h.Text = "..."
        Me.btn_statusbar_h.UseVisualStyleBackColor = True
        '
        'btn_switchbar_h
        '
        Me.btn_switchbar_h.Location = New System.Drawing.Point(256, 108)
        Me.btn_switchbar_h.Name = "btn_switchbar_h"
        Me.btn_switchbar_h.Size = New System.Drawing.Size(32, 23)
        Me.btn_switchbar_h.TabIndex = 34
        Me.btn_switchbar_h.Text = "..."
        Me.btn_switchbar_h.UseVisualStyleBackColor = True
        '
        'btn_toolbar_h
        '
        Me.btn_toolbar_h.Location = New System.Drawing.Point(256, 64)
        Me.btn_toolbar_h.Name = "btn_toolbar_h"
        Me.btn_toolbar_h.Size = New System.Drawing.Size(32, 23)
        Me.btn_toolbar_h.TabIndex = 33
        Me.btn_toolbar_h.Text = "..."
        Me.btn_toolbar_h.UseVisualStyleBackColor = True
        '
        'btn_menubar_h
        '
        Me.btn_menubar_h.Location = New System.Drawing.Point(256, 20)
        Me.btn_menubar_h.Name = "btn_menubar_h"
        Me.btn_menubar_h.Size = New System.Drawing.Size(32, 23)
        Me.btn_menubar_h.TabIndex = 32
        Me.btn_menubar_h.Text = "..."
        Me.btn_menubar_h.UseVisualStyleBackColor = True
        '
        'statusbar_v
        '
        Me.statusbar_v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.statusbar_v.Location = New System.Drawing.Point(6, 322)
        Me.statusbar_v.Name = "statusbar_v"
        Me.statusbar_v.Size = New System.Drawing.Size(150, 22)
        Me.statusbar_v.TabIndex = 31
        Me.statusbar_v.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(3, 306)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(211, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "StatusBar Vertical Image (statusbar_v.png):"
        '
        'switchbar_v
        '
        Me.switchbar_v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.switchbar_v.Location = New System.Drawing.Point(6, 278)
        Me.switchbar_v.Name = "switchbar_v"
        Me.switchbar_v.Size = New System.Drawing.Size(120, 25)
        Me.switchbar_v.TabIndex = 29
        Me.switchbar_v.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(3, 262)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(215, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "SwitchBar Vertical Image (switchbar_v.png):"
        '
        'toolbar_v
        '
        Me.toolbar_v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.toolbar_v.Location = New System.Drawing.Point(6, 234)
        Me.toolbar_v.Name = "toolbar_v"
        Me.toolbar_v.Size = New System.Drawing.Size(25, 25)
        Me.toolbar_v.TabIndex = 27
        Me.toolbar_v.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(3, 218)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(191, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "ToolBar Vertical Image (toolbar_v.png):"
        '
        'menubar_v
        '
        Me.menubar_v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.menubar_v.Location = New System.Drawing.Point(6, 191)
        Me.menubar_v.Name = "menubar_v"
        Me.menubar_v.Size = New System.Drawing.Size(98, 24)
        Me.menubar_v.TabIndex = 25
        Me.menubar_v.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(3, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(206, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "MenuBar Vertical Image (menubar_v.png):"
        '
        'statusbar_h
        '
        Me.statusbar_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.statusbar_h.Location = New System.Drawing.Point(6, 150)
        Me.statusbar_h.Name = "statusbar_h"
        Me.statusbar_h.Size = New System.Drawing.Size(150, 22)
        Me.statusbar_h.TabIndex = 23
        Me.statusbar_h.TabStop = False
        '
        'switchbar_h
        '
        Me.switchbar_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.switchbar_h.Location = New System.Drawing.Point(6, 106)
        Me.switchbar_h.Name = "switchbar_h"
        Me.switchbar_h.Size = New System.Drawing.Size(150, 25)
        Me.switchbar_h.TabIndex = 22
        Me.switchbar_h.TabStop = False
        '
        'toolbar_h
        '
        Me.toolbar_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.toolbar_h.Location = New System.Drawing.Point(6, 62)
        Me.toolbar_h.Name = "toolbar_h"
        Me.toolbar_h.Size = New System.Drawing.Size(150, 25)
        Me.toolbar_h.TabIndex = 21
        Me.toolbar_h.TabStop = False
        '
        'menubar_h
        '
        Me.menubar_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.menubar_h.Location = New System.Drawing.Point(6, 19)
        Me.menubar_h.Name = "menubar_h"
        Me.menubar_h.Size = New System.Drawing.Size(150, 24)
        Me.menubar_h.TabIndex = 20
        Me.menubar_h.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(3, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(223, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "StatusBar Horizontal Image (statusbar_h.png):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(3, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(227, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "SwitchBar Horizontal Image (switchbar_h.png):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(3, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "ToolBar Horizontal Image (toolbar_h.png):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(218, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "MenuBar Horizontal Image (menubar_h.png):"
        '
        'pnlSelectCol
        '
        Me.pnlSelectCol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSelectCol.Controls.Add(Me.pnlCol10)
        Me.pnlSelectCol.Controls.Add(Me.btnCol10)
        Me.pnlSelectCol.Controls.Add(Me.Label50)
        Me.pnlSelectCol.Controls.Add(Me.txtCol10)
        Me.pnlSelectCol.Controls.Add(Me.Label49)
        Me.pnlSelectCol.Controls.Add(Me.pnlCol9)
        Me.pnlSelectCol.Controls.Add(Me.btnCol9)
        Me.pnlSelectCol.Controls.Add(Me.Label26)
        Me.pnlSelectCol.Controls.Add(Me.txtCol9)
        Me.pnlSelectCol.Controls.Add(Me.Label25)
        Me.pnlSelectCol.Controls.Add(Me.pnlCol8)
        Me.pnlSelectCol.Controls.Add(Me.pnlCol7)
        Me.pnlSelectCol.Controls.Add(Me.btnCol8)
        Me.pnlSelectCol.Controls.Add(Me.btnCol7)
        Me.pnlSelectCol.Controls.Add(Me.Label24)
        Me.pnlSelectCol.Controls.Add(Me.Label22)
        Me.pnlSelectCol.Controls.Add(Me.txtCol8)
        Me.pnlSelectCol.Controls.Add(Me.txtCol7)
        Me.pnlSelectCol.Controls.Add(Me.Label21)
        Me.pnlSelectCol.Controls.Add(Me.Label20)
        Me.pnlSelectCol.Controls.Add(Me.pnlCol6)
        Me.pnlSelectCol.Controls.Add(Me.pnlCol5)
        Me.pnlSelectCol.Controls.Add(Me.btnCol6)
        Me.pnlSelectCol.Controls.Add(Me.btnCol5)
        Me.pnlSelectCol.Controls.Add(Me.txtCol6)
        Me.pnlSelectCol.Controls.Add(Me.Label44)
        Me.pnlSelectCol.Controls.Add(Me.Label43)
        Me.pnlSelectCol.Controls.Add(Me.txtCol5)
        Me.pnlSelectCol.Controls.Add(Me.Label42)
        Me.pnlSelectCol.Controls.Add(Me.Label41)
        Me.pnlSelectCol.Controls.Add(Me.btnCol1)
        Me.pnlSelectCol.Controls.Add(Me.Label23)
        Me.pnlSelectCol.Controls.Add(Me.txtCol1)
        Me.pnlSelectCol.Controls.Add(Me.pnlCol1)
        Me.pnlSelectCol.Controls.Add(Me.Label19)
        Me.pnlSelectCol.Location = New System.Drawing.Point(602, 39)
        Me.pnlSelectCol.Name = "pnlSelectCol"
        Me.pnlSelectCol.Size = New System.Drawing.Size(291, 286)
        Me.pnlSelectCol.TabIndex = 17
        '
        'btnCol1
        '
        Me.btnCol1.Location = New System.Drawing.Point(254, 17)
        Me.btnCol1.Name = "btnCol1"
        Me.btnCol1.Size = New System.Drawing.Size(32, 23)
        Me.btnCol1.TabIndex = 48
        Me.btnCol1.Text = "..."
        Me.btnCol1.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(3, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 13)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "ARGB-Value:"
        '
        'txtCol1
        '
        Me.txtCol1.BackColor = System.Drawing.Color.White
        Me.txtCol1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCol1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCol1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCol1.Location = New System.Drawing.Point(79, 19)
        Me.txtCol1.Name = "txtCol1"
        Me.txtCol1.ReadOnly = True
        Me.txtCol1.Size = New System.Drawing.Size(110, 20)
        Me.txtCol1.TabIndex = 25
        '
        'pnlCol1
        '
        Me.pnlCol1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCol1.Location = New System.Drawing.Point(229, 17)
        Me.pnlCol1.Name = "pnlCol1"
        Me.pnlCol1.Size = New System.Drawing.Size(19, 23)
        Me.pnlCol1.TabIndex = 18
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(3, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(135, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "ToolBar Background-Color:"
        '
        'lbTitle1
        '
        Me.lbTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbTitle1.Location = New System.Drawing.Point(12, 9)
        Me.lbTitle1.Name = "lbTitle1"
        Me.lbTitle1.Size = New System.Drawing.Size(291, 27)
        Me.lbTitle1.TabIndex = 18
        Me.lbTitle1.Text = "Select Images"
        Me.lbTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTitle2
        '
        Me.lbTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTitle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbTitle2.Location = New System.Drawing.Point(602, 9)
        Me.lbTitle2.Name = "lbTitle2"
        Me.lbTitle2.Size = New System.Drawing.Size(291, 27)
        Me.lbTitle2.TabIndex = 19
        Me.lbTitle2.Text = "Select Colors"
        Me.lbTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTitle3
        '
        Me.lbTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTitle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbTitle3.Location = New System.Drawing.Point(602, 328)
        Me.lbTitle3.Name = "lbTitle3"
        Me.lbTitle3.Size = New System.Drawing.Size(291, 27)
        Me.lbTitle3.TabIndex = 20
        Me.lbTitle3.Text = "Write Signature"
        Me.lbTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSignature
        '
        Me.pnlSignature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSignature.Controls.Add(Me.txtWrite)
        Me.pnlSignature.Location = New System.Drawing.Point(602, 358)
        Me.pnlSignature.Name = "pnlSignature"
        Me.pnlSignature.Size = New System.Drawing.Size(291, 70)
        Me.pnlSignature.TabIndex = 21
        '
        'txtWrite
        '
        Me.txtWrite.BackColor = System.Drawing.Color.White
        Me.txtWrite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWrite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtWrite.Location = New System.Drawing.Point(3, 3)
        Me.txtWrite.Multiline = True
        Me.txtWrite.Name = "txtWrite"
        Me.txtWrite.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtWrite.Size = New System.Drawing.Size(281, 62)
        Me.txtWrite.TabIndex = 0
        Me.txtWrite.WordWrap = False
        '
        'btnBuild
        '
        Me.btnBuild.Enabled = False
        Me.btnBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuild.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBuild.Location = New System.Drawing.Point(747, 460)
        Me.btnBuild.Name = "btnBuild"
        Me.btnBuild.Size = New System.Drawing.Size(145, 32)
        Me.btnBuild.TabIndex = 22
        Me.btnBuild.Text = "&Build Layout Package"
        Me.btnBuild.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReset.Location = New System.Drawing.Point(596, 460)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(145, 32)
        Me.btnReset.TabIndex = 23
        Me.btnReset.Text = "&Reset All"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(445, 460)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(145, 32)
        Me.btnExit.TabIndex = 24
        Me.btnExit.Text = "&Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'openFile_dlg
        '
        Me.openFile_dlg.Filter = "PNG Images|*.png"
        Me.openFile_dlg.Title = "Select PNG Image"
        '
        'saveFile_dlg
        '
        Me.saveFile_dlg.Filter = "Layout Package|*.elzip"
        Me.saveFile_dlg.Title = "Save Layout Package"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(9, 436)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 13)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Build Path:"
        '
        'txtBuildPath
        '
        Me.txtBuildPath.BackColor = System.Drawing.Color.White
        Me.txtBuildPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBuildPath.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBuildPath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtBuildPath.Location = New System.Drawing.Point(73, 434)
        Me.txtBuildPath.Name = "txtBuildPath"
        Me.txtBuildPath.ReadOnly = True
        Me.txtBuildPath.Size = New System.Drawing.Size(782, 20)
        Me.txtBuildPath.TabIndex = 26
        '
        'btnSavePack
        '
        Me.btnSavePack.Location = New System.Drawing.Point(861, 431)
        Me.btnSavePack.Name = "btnSavePack"
        Me.btnSavePack.Size = New System.Drawing.Size(32, 23)
        Me.btnSavePack.TabIndex = 52
        Me.btnSavePack.Text = "..."
        Me.btnSavePack.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(307, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(291, 27)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "Select Colors"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSelectColor
        '
        Me.pnlSelectColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSelectColor.Controls.Add(Me.pnlColor9)
        Me.pnlSelectColor.Controls.Add(Me.btnColor9)
        Me.pnlSelectColor.Controls.Add(Me.Label48)
        Me.pnlSelectColor.Controls.Add(Me.txtColor9)
        Me.pnlSelectColor.Controls.Add(Me.Label47)
        Me.pnlSelectColor.Controls.Add(Me.pnlColor8)
        Me.pnlSelectColor.Controls.Add(Me.btnColor8)
        Me.pnlSelectColor.Controls.Add(Me.Label46)
        Me.pnlSelectColor.Controls.Add(Me.txtColor8)
        Me.pnlSelectColor.Controls.Add(Me.Label45)
        Me.pnlSelectColor.Controls.Add(Me.pnlColor7)
        Me.pnlSelectColor.Controls.Add(Me.btnColor7)
        Me.pnlSelectColor.Controls.Add(Me.txtColor7)
        Me.pnlSelectColor.Controls.Add(Me.Label40)
        Me.pnlSelectColor.Controls.Add(Me.Label39)
        Me.pnlSelectColor.Controls.Add(Me.btnColor6)
        Me.pnlSelectColor.Controls.Add(Me.btnColor5)
        Me.pnlSelectColor.Controls.Add(Me.btnColor4)
        Me.pnlSelectColor.Controls.Add(Me.btnColor3)
        Me.pnlSelectColor.Controls.Add(Me.btnColor2)
        Me.pnlSelectColor.Controls.Add(Me.btnColor1)
        Me.pnlSelectColor.Controls.Add(Me.pnlColor6)
        Me.pnlSelectColor.Controls.Add(Me.pnlColor5)
        Me.pnlSelectColor.Controls.Add(Me.pnlColor4)
        Me.pnlSelectColor.Controls.Add(Me.pnlColor3)
        Me.pnlSelectColor.Controls.Add(Me.pnlColor2)
        Me.pnlSelectColor.Controls.Add(Me.pnlColor1)
        Me.pnlSelectColor.Controls.Add(Me.Label38)
        Me.pnlSelectColor.Controls.Add(Me.txtColor6)
        Me.pnlSelectColor.Controls.Add(Me.txtColor5)
        Me.pnlSelectColor.Controls.Add(Me.txtColor4)
        Me.pnlSelectColor.Controls.Add(Me.txtColor3)
        Me.pnlSelectColor.Controls.Add(Me.txtColor2)
        Me.pnlSelectColor.Controls.Add(Me.txtColor1)
        Me.pnlSelectColor.Controls.Add(Me.Label37)
        Me.pnlSelectColor.Controls.Add(Me.Label36)
        Me.pnlSelectColor.Controls.Add(Me.Label35)
        Me.pnlSelectColor.Controls.Add(Me.Label34)
        Me.pnlSelectColor.Controls.Add(Me.Label33)
        Me.pnlSelectColor.Controls.Add(Me.Label32)
        Me.pnlSelectColor.Controls.Add(Me.Label31)
        Me.pnlSelectColor.Controls.Add(Me.Label30)
        Me.pnlSelectColor.Controls.Add(Me.Label29)
        Me.pnlSelectColor.Controls.Add(Me.Label28)
        Me.pnlSelectColor.Controls.Add(Me.Label27)
        Me.pnlSelectColor.Location = New System.Drawing.Point(307, 39)
        Me.pnlSelectColor.Name = "pnlSelectColor"
        Me.pnlSelectColor.Size = New System.Drawing.Size(291, 389)
        Me.pnlSelectColor.TabIndex = 54
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Location = New System.Drawing.Point(3, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(157, 13)
        Me.Label27.TabIndex = 18
        Me.Label27.Text = "Log Textbox Background-Color:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Navy
        Me.Label28.Location = New System.Drawing.Point(3, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(164, 13)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "Send Textbox Background-Color:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Navy
        Me.Label29.Location = New System.Drawing.Point(3, 90)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(147, 13)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Online List Background-Color:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Navy
        Me.Label30.Location = New System.Drawing.Point(3, 134)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(153, 13)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "Log Textbox Foreground-Color:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(3, 175)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 13)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Send Textbox Foreground-Color:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Navy
        Me.Label32.Location = New System.Drawing.Point(3, 218)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(143, 13)
        Me.Label32.TabIndex = 23
        Me.Label32.Text = "Online List Foreground-Color:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(3, 22)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 13)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "ARGB-Value:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Gray
        Me.Label34.Location = New System.Drawing.Point(3, 69)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 13)
        Me.Label34.TabIndex = 43
        Me.Label34.Text = "ARGB-Value:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(3, 113)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(70, 13)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = "ARGB-Value:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Gray
        Me.Label36.Location = New System.Drawing.Point(3, 152)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 13)
        Me.Label36.TabIndex = 45
        Me.Label36.Text = "ARGB-Value:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(3, 197)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 13)
        Me.Label37.TabIndex = 46
        Me.Label37.Text = "ARGB-Value:"
        '
        'txtColor1
        '
        Me.txtColor1.BackColor = System.Drawing.Color.White
        Me.txtColor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor1.Location = New System.Drawing.Point(79, 19)
        Me.txtColor1.Name = "txtColor1"
        Me.txtColor1.ReadOnly = True
        Me.txtColor1.Size = New System.Drawing.Size(110, 20)
        Me.txtColor1.TabIndex = 47
        '
        'txtColor2
        '
        Me.txtColor2.BackColor = System.Drawing.Color.White
        Me.txtColor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor2.Location = New System.Drawing.Point(79, 62)
        Me.txtColor2.Name = "txtColor2"
        Me.txtColor2.ReadOnly = True
        Me.txtColor2.Size = New System.Drawing.Size(110, 20)
        Me.txtColor2.TabIndex = 48
        '
        'txtColor3
        '
        Me.txtColor3.BackColor = System.Drawing.Color.White
        Me.txtColor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor3.Location = New System.Drawing.Point(79, 106)
        Me.txtColor3.Name = "txtColor3"
        Me.txtColor3.ReadOnly = True
        Me.txtColor3.Size = New System.Drawing.Size(110, 20)
        Me.txtColor3.TabIndex = 49
        '
        'txtColor4
        '
        Me.txtColor4.BackColor = System.Drawing.Color.White
        Me.txtColor4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor4.Location = New System.Drawing.Point(79, 150)
        Me.txtColor4.Name = "txtColor4"
        Me.txtColor4.ReadOnly = True
        Me.txtColor4.Size = New System.Drawing.Size(110, 20)
        Me.txtColor4.TabIndex = 50
        '
        'txtColor5
        '
        Me.txtColor5.BackColor = System.Drawing.Color.White
        Me.txtColor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor5.Location = New System.Drawing.Point(79, 191)
        Me.txtColor5.Name = "txtColor5"
        Me.txtColor5.ReadOnly = True
        Me.txtColor5.Size = New System.Drawing.Size(110, 20)
        Me.txtColor5.TabIndex = 51
        '
        'txtColor6
        '
        Me.txtColor6.BackColor = System.Drawing.Color.White
        Me.txtColor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor6.Location = New System.Drawing.Point(79, 234)
        Me.txtColor6.Name = "txtColor6"
        Me.txtColor6.ReadOnly = True
        Me.txtColor6.Size = New System.Drawing.Size(110, 20)
        Me.txtColor6.TabIndex = 52
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Gray
        Me.Label38.Location = New System.Drawing.Point(3, 241)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 13)
        Me.Label38.TabIndex = 53
        Me.Label38.Text = "ARGB-Value:"
        '
        'pnlColor1
        '
        Me.pnlColor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor1.Location = New System.Drawing.Point(229, 17)
        Me.pnlColor1.Name = "pnlColor1"
        Me.pnlColor1.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor1.TabIndex = 54
        '
        'pnlColor2
        '
        Me.pnlColor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor2.Location = New System.Drawing.Point(229, 60)
        Me.pnlColor2.Name = "pnlColor2"
        Me.pnlColor2.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor2.TabIndex = 55
        '
        'pnlColor3
        '
        Me.pnlColor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor3.Location = New System.Drawing.Point(229, 104)
        Me.pnlColor3.Name = "pnlColor3"
        Me.pnlColor3.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor3.TabIndex = 56
        '
        'pnlColor4
        '
        Me.pnlColor4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor4.Location = New System.Drawing.Point(229, 147)
        Me.pnlColor4.Name = "pnlColor4"
        Me.pnlColor4.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor4.TabIndex = 57
        '
        'pnlColor5
        '
        Me.pnlColor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor5.Location = New System.Drawing.Point(229, 188)
        Me.pnlColor5.Name = "pnlColor5"
        Me.pnlColor5.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor5.TabIndex = 58
        '
        'pnlColor6
        '
        Me.pnlColor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor6.Location = New System.Drawing.Point(229, 231)
        Me.pnlColor6.Name = "pnlColor6"
        Me.pnlColor6.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor6.TabIndex = 59
        '
        'btnColor1
        '
        Me.btnColor1.Location = New System.Drawing.Point(254, 16)
        Me.btnColor1.Name = "btnColor1"
        Me.btnColor1.Size = New System.Drawing.Size(32, 23)
        Me.btnColor1.TabIndex = 60
        Me.btnColor1.Text = "..."
        Me.btnColor1.UseVisualStyleBackColor = True
        '
        'btnColor2
        '
        Me.btnColor2.Location = New System.Drawing.Point(254, 59)
        Me.btnColor2.Name = "btnColor2"
        Me.btnColor2.Size = New System.Drawing.Size(32, 23)
        Me.btnColor2.TabIndex = 61
        Me.btnColor2.Text = "..."
        Me.btnColor2.UseVisualStyleBackColor = True
        '
        'btnColor3
        '
        Me.btnColor3.Location = New System.Drawing.Point(254, 103)
        Me.btnColor3.Name = "btnColor3"
        Me.btnColor3.Size = New System.Drawing.Size(32, 23)
        Me.btnColor3.TabIndex = 62
        Me.btnColor3.Text = "..."
        Me.btnColor3.UseVisualStyleBackColor = True
        '
        'btnColor4
        '
        Me.btnColor4.Location = New System.Drawing.Point(254, 147)
        Me.btnColor4.Name = "btnColor4"
        Me.btnColor4.Size = New System.Drawing.Size(32, 23)
        Me.btnColor4.TabIndex = 63
        Me.btnColor4.Text = "..."
        Me.btnColor4.UseVisualStyleBackColor = True
        '
        'btnColor5
        '
        Me.btnColor5.Location = New System.Drawing.Point(254, 188)
        Me.btnColor5.Name = "btnColor5"
        Me.btnColor5.Size = New System.Drawing.Size(32, 23)
        Me.btnColor5.TabIndex = 64
        Me.btnColor5.Text = "..."
        Me.btnColor5.UseVisualStyleBackColor = True
        '
        'btnColor6
        '
        Me.btnColor6.Location = New System.Drawing.Point(254, 231)
        Me.btnColor6.Name = "btnColor6"
        Me.btnColor6.Size = New System.Drawing.Size(32, 23)
        Me.btnColor6.TabIndex = 65
        Me.btnColor6.Text = "..."
        Me.btnColor6.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Navy
        Me.Label39.Location = New System.Drawing.Point(3, 262)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(95, 13)
        Me.Label39.TabIndex = 66
        Me.Label39.Text = "Background-Color:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Gray
        Me.Label40.Location = New System.Drawing.Point(3, 285)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 13)
        Me.Label40.TabIndex = 67
        Me.Label40.Text = "ARGB-Value:"
        '
        'txtColor7
        '
        Me.txtColor7.BackColor = System.Drawing.Color.White
        Me.txtColor7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor7.Location = New System.Drawing.Point(79, 278)
        Me.txtColor7.Name = "txtColor7"
        Me.txtColor7.ReadOnly = True
        Me.txtColor7.Size = New System.Drawing.Size(110, 20)
        Me.txtColor7.TabIndex = 68
        '
        'btnColor7
        '
        Me.btnColor7.Location = New System.Drawing.Point(254, 275)
        Me.btnColor7.Name = "btnColor7"
        Me.btnColor7.Size = New System.Drawing.Size(32, 23)
        Me.btnColor7.TabIndex = 69
        Me.btnColor7.Text = "..."
        Me.btnColor7.UseVisualStyleBackColor = True
        '
        'pnlColor7
        '
        Me.pnlColor7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor7.Location = New System.Drawing.Point(229, 275)
        Me.pnlColor7.Name = "pnlColor7"
        Me.pnlColor7.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor7.TabIndex = 70
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Navy
        Me.Label41.Location = New System.Drawing.Point(3, 42)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(139, 13)
        Me.Label41.TabIndex = 52
        Me.Label41.Text = "ToolBarButton Border-Color:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Gray
        Me.Label42.Location = New System.Drawing.Point(3, 60)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(70, 13)
        Me.Label42.TabIndex = 53
        Me.Label42.Text = "ARGB-Value:"
        '
        'txtCol5
        '
        Me.txtCol5.BackColor = System.Drawing.Color.White
        Me.txtCol5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCol5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCol5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCol5.Location = New System.Drawing.Point(79, 58)
        Me.txtCol5.Name = "txtCol5"
        Me.txtCol5.ReadOnly = True
        Me.txtCol5.Size = New System.Drawing.Size(110, 20)
        Me.txtCol5.TabIndex = 54
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Navy
        Me.Label43.Location = New System.Drawing.Point(3, 81)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(166, 13)
        Me.Label43.TabIndex = 55
        Me.Label43.Text = "ToolBarButton Fill-Color: Checked"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Gray
        Me.Label44.Location = New System.Drawing.Point(3, 101)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 13)
        Me.Label44.TabIndex = 56
        Me.Label44.Text = "ARGB-Value:"
        '
        'txtCol6
        '
        Me.txtCol6.BackColor = System.Drawing.Color.White
        Me.txtCol6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCol6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCol6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCol6.Location = New System.Drawing.Point(79, 97)
        Me.txtCol6.Name = "txtCol6"
        Me.txtCol6.ReadOnly = True
        Me.txtCol6.Size = New System.Drawing.Size(110, 20)
        Me.txtCol6.TabIndex = 57
        '
        'btnCol5
        '
        Me.btnCol5.Location = New System.Drawing.Point(254, 55)
        Me.btnCol5.Name = "btnCol5"
        Me.btnCol5.Size = New System.Drawing.Size(32, 23)
        Me.btnCol5.TabIndex = 58
        Me.btnCol5.Text = "..."
        Me.btnCol5.UseVisualStyleBackColor = True
        '
        'btnCol6
        '
        Me.btnCol6.Location = New System.Drawing.Point(254, 94)
        Me.btnCol6.Name = "btnCol6"
        Me.btnCol6.Size = New System.Drawing.Size(32, 23)
        Me.btnCol6.TabIndex = 59
        Me.btnCol6.Text = "..."
        Me.btnCol6.UseVisualStyleBackColor = True
        '
        'pnlCol5
        '
        Me.pnlCol5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCol5.Location = New System.Drawing.Point(229, 55)
        Me.pnlCol5.Name = "pnlCol5"
        Me.pnlCol5.Size = New System.Drawing.Size(19, 23)
        Me.pnlCol5.TabIndex = 60
        '
        'pnlCol6
        '
        Me.pnlCol6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCol6.Location = New System.Drawing.Point(229, 94)
        Me.pnlCol6.Name = "pnlCol6"
        Me.pnlCol6.Size = New System.Drawing.Size(19, 23)
        Me.pnlCol6.TabIndex = 61
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(3, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(165, 13)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "ToolBarButton Fill-Color Selected:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(3, 159)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(161, 13)
        Me.Label21.TabIndex = 63
        Me.Label21.Text = "ToolBarButton Fill-Color Pressed:"
        '
        'txtCol7
        '
        Me.txtCol7.BackColor = System.Drawing.Color.White
        Me.txtCol7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCol7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCol7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCol7.Location = New System.Drawing.Point(79, 136)
        Me.txtCol7.Name = "txtCol7"
        Me.txtCol7.ReadOnly = True
        Me.txtCol7.Size = New System.Drawing.Size(110, 20)
        Me.txtCol7.TabIndex = 64
        '
        'txtCol8
        '
        Me.txtCol8.BackColor = System.Drawing.Color.White
        Me.txtCol8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCol8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCol8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCol8.Location = New System.Drawing.Point(79, 175)
        Me.txtCol8.Name = "txtCol8"
        Me.txtCol8.ReadOnly = True
        Me.txtCol8.Size = New System.Drawing.Size(110, 20)
        Me.txtCol8.TabIndex = 65
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(3, 138)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 13)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "ARGB-Value:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(3, 177)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 13)
        Me.Label24.TabIndex = 67
        Me.Label24.Text = "ARGB-Value:"
        '
        'btnCol7
        '
        Me.btnCol7.Location = New System.Drawing.Point(254, 133)
        Me.btnCol7.Name = "btnCol7"
        Me.btnCol7.Size = New System.Drawing.Size(32, 23)
        Me.btnCol7.TabIndex = 68
        Me.btnCol7.Text = "..."
        Me.btnCol7.UseVisualStyleBackColor = True
        '
        'btnCol8
        '
        Me.btnCol8.Location = New System.Drawing.Point(254, 172)
        Me.btnCol8.Name = "btnCol8"
        Me.btnCol8.Size = New System.Drawing.Size(32, 23)
        Me.btnCol8.TabIndex = 69
        Me.btnCol8.Text = "..."
        Me.btnCol8.UseVisualStyleBackColor = True
        '
        'pnlCol7
        '
        Me.pnlCol7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCol7.Location = New System.Drawing.Point(229, 133)
        Me.pnlCol7.Name = "pnlCol7"
        Me.pnlCol7.Size = New System.Drawing.Size(19, 23)
        Me.pnlCol7.TabIndex = 70
        '
        'pnlCol8
        '
        Me.pnlCol8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCol8.Location = New System.Drawing.Point(229, 172)
        Me.pnlCol8.Name = "pnlCol8"
        Me.pnlCol8.Size = New System.Drawing.Size(19, 23)
        Me.pnlCol8.TabIndex = 71
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Location = New System.Drawing.Point(3, 198)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(220, 13)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "ToolBarButton Fill-Color Selected && Checked:"
        '
        'txtCol9
        '
        Me.txtCol9.BackColor = System.Drawing.Color.White
        Me.txtCol9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCol9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCol9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCol9.Location = New System.Drawing.Point(79, 214)
        Me.txtCol9.Name = "txtCol9"
        Me.txtCol9.ReadOnly = True
        Me.txtCol9.Size = New System.Drawing.Size(110, 20)
        Me.txtCol9.TabIndex = 73
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(3, 218)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 13)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "ARGB-Value:"
        '
        'btnCol9
        '
        Me.btnCol9.Location = New System.Drawing.Point(254, 213)
        Me.btnCol9.Name = "btnCol9"
        Me.btnCol9.Size = New System.Drawing.Size(32, 23)
        Me.btnCol9.TabIndex = 75
        Me.btnCol9.Text = "..."
        Me.btnCol9.UseVisualStyleBackColor = True
        '
        'pnlCol9
        '
        Me.pnlCol9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCol9.Location = New System.Drawing.Point(229, 214)
        Me.pnlCol9.Name = "pnlCol9"
        Me.pnlCol9.Size = New System.Drawing.Size(19, 23)
        Me.pnlCol9.TabIndex = 76
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Navy
        Me.Label45.Location = New System.Drawing.Point(3, 305)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(137, 13)
        Me.Label45.TabIndex = 71
        Me.Label45.Text = "Flashing Background-Color:"
        '
        'txtColor8
        '
        Me.txtColor8.BackColor = System.Drawing.Color.White
        Me.txtColor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor8.Location = New System.Drawing.Point(79, 321)
        Me.txtColor8.Name = "txtColor8"
        Me.txtColor8.ReadOnly = True
        Me.txtColor8.Size = New System.Drawing.Size(110, 20)
        Me.txtColor8.TabIndex = 72
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(3, 326)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 13)
        Me.Label46.TabIndex = 73
        Me.Label46.Text = "ARGB-Value:"
        '
        'btnColor8
        '
        Me.btnColor8.Location = New System.Drawing.Point(254, 318)
        Me.btnColor8.Name = "btnColor8"
        Me.btnColor8.Size = New System.Drawing.Size(32, 23)
        Me.btnColor8.TabIndex = 74
        Me.btnColor8.Text = "..."
        Me.btnColor8.UseVisualStyleBackColor = True
        '
        'pnlColor8
        '
        Me.pnlColor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor8.Location = New System.Drawing.Point(229, 318)
        Me.pnlColor8.Name = "pnlColor8"
        Me.pnlColor8.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor8.TabIndex = 75
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Navy
        Me.Label47.Location = New System.Drawing.Point(3, 345)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(133, 13)
        Me.Label47.TabIndex = 76
        Me.Label47.Text = "Flashing Foreground-Color:"
        '
        'txtColor9
        '
        Me.txtColor9.BackColor = System.Drawing.Color.White
        Me.txtColor9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtColor9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtColor9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColor9.Location = New System.Drawing.Point(79, 361)
        Me.txtColor9.Name = "txtColor9"
        Me.txtColor9.ReadOnly = True
        Me.txtColor9.Size = New System.Drawing.Size(110, 20)
        Me.txtColor9.TabIndex = 77
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Gray
        Me.Label48.Location = New System.Drawing.Point(3, 365)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(70, 13)
        Me.Label48.TabIndex = 78
        Me.Label48.Text = "ARGB-Value:"
        '
        'btnColor9
        '
        Me.btnColor9.Location = New System.Drawing.Point(254, 360)
        Me.btnColor9.Name = "btnColor9"
        Me.btnColor9.Size = New System.Drawing.Size(32, 23)
        Me.btnColor9.TabIndex = 79
        Me.btnColor9.Text = "..."
        Me.btnColor9.UseVisualStyleBackColor = True
        '
        'pnlColor9
        '
        Me.pnlColor9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColor9.Location = New System.Drawing.Point(229, 360)
        Me.pnlColor9.Name = "pnlColor9"
        Me.pnlColor9.Size = New System.Drawing.Size(19, 23)
        Me.pnlColor9.TabIndex = 80
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Navy
        Me.Label49.Location = New System.Drawing.Point(3, 237)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(142, 13)
        Me.Label49.TabIndex = 77
        Me.Label49.Text = "MenuText Foreground-Color:"
        '
        'txtCol10
        '
        Me.txtCol10.BackColor = System.Drawing.Color.White
        Me.txtCol10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCol10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCol10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCol10.Location = New System.Drawing.Point(79, 253)
        Me.txtCol10.Name = "txtCol10"
        Me.txtCol10.ReadOnly = True
        Me.txtCol10.Size = New System.Drawing.Size(110, 20)
        Me.txtCol10.TabIndex = 78
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Gray
        Me.Label50.Location = New System.Drawing.Point(3, 255)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 13)
        Me.Label50.TabIndex = 79
        Me.Label50.Text = "ARGB-Value:"
        '
        'btnCol10
        '
        Me.btnCol10.Location = New System.Drawing.Point(254, 250)
        Me.btnCol10.Name = "btnCol10"
        Me.btnCol10.Size = New System.Drawing.Size(32, 23)
        Me.btnCol10.TabIndex = 80
        Me.btnCol10.Text = "..."
        Me.btnCol10.UseVisualStyleBackColor = True
        '
        'pnlCol10
        '
        Me.pnlCol10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCol10.Location = New System.Drawing.Point(229, 250)
        Me.pnlCol10.Name = "pnlCol10"
        Me.pnlCol10.Size = New System.Drawing.Size(19, 23)
        Me.pnlCol10.TabIndex = 81
        '
        'btnOpen
        '
        Me.btnOpen.Enabled = False
        Me.btnOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOpen.Location = New System.Drawing.Point(12, 460)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(145, 32)
        Me.btnOpen.TabIndex = 55
        Me.btnOpen.Text = "&Open Package"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(904, 504)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.pnlSelectColor)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnSavePack)
        Me.Controls.Add(Me.txtBuildPath)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnBuild)
        Me.Controls.Add(Me.pnlSignature)
        Me.Controls.Add(Me.lbTitle3)
        Me.Controls.Add(Me.lbTitle2)
        Me.Controls.Add(Me.lbTitle1)
        Me.Controls.Add(Me.pnlSelectCol)
        Me.Controls.Add(Me.pnlSelectPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(910, 530)
        Me.MinimumSize = New System.Drawing.Size(910, 500)
        Me.Name = "frmMain"
        Me.Text = "ZensaLix"
        Me.pnlSelectPic.ResumeLayout(False)
        Me.pnlSelectPic.PerformLayout()
        CType(Me.statusbar_v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.switchbar_v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.toolbar_v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.menubar_v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusbar_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.switchbar_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.toolbar_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.menubar_h, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSelectCol.ResumeLayout(False)
        Me.pnlSelectCol.PerformLayout()
        Me.pnlSignature.ResumeLayout(False)
        Me.pnlSignature.PerformLayout()
        Me.pnlSelectColor.ResumeLayout(False)
        Me.pnlSelectColor.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
