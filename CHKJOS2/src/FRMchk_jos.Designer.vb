<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMchk_jos
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMchk_jos))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.uCtrl4color = New ctrl4color.ctrl4color
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.AC_COLOR4 = New System.Windows.Forms.Button
        Me.cmbRtani4 = New System.Windows.Forms.ComboBox
        Me.txt4color = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ANS_AR_RK = New System.Windows.Forms.TextBox
        Me.ANS_AR = New System.Windows.Forms.TextBox
        Me.AC_SUM = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Cmb_AR_RANK1 = New System.Windows.Forms.ComboBox
        Me.AR_SUM = New System.Windows.Forms.Button
        Me.Cmb_AR_RANK2 = New System.Windows.Forms.ComboBox
        Me.Cmb_4color3 = New System.Windows.Forms.ComboBox
        Me.Cmb_4color2 = New System.Windows.Forms.ComboBox
        Me.lab_4color = New System.Windows.Forms.Label
        Me.Cmb_4color1 = New System.Windows.Forms.ComboBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ENDStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.verStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.MENU_VERinfo = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.AC_COLOR5 = New System.Windows.Forms.Button
        Me.txt5color = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbRtani5 = New System.Windows.Forms.ComboBox
        Me.uCtrl5color = New ctrl4color.ctrl4color
        Me.Label12 = New System.Windows.Forms.Label
        Me.Cmb_AR5_RANK2 = New System.Windows.Forms.ComboBox
        Me.Cmb_5color4 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ANS_AR5_RK = New System.Windows.Forms.TextBox
        Me.ANS_AR5 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.AR5_SUM = New System.Windows.Forms.Button
        Me.Cmb_5color3 = New System.Windows.Forms.ComboBox
        Me.Cmb_5color2 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Cmb_5color1 = New System.Windows.Forms.ComboBox
        Me.grpChip4 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmb_cipMODE = New System.Windows.Forms.ComboBox
        Me.Labcip4 = New System.Windows.Forms.Label
        Me.Cmb_4chip4 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ANS_CR4 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.CR4_SUM = New System.Windows.Forms.Button
        Me.Cmb_4chip3 = New System.Windows.Forms.ComboBox
        Me.Cmb_4chip2 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Cmb_4chip1 = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpChip4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.uCtrl4color)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.AC_COLOR4)
        Me.GroupBox1.Controls.Add(Me.cmbRtani4)
        Me.GroupBox1.Controls.Add(Me.txt4color)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ANS_AR_RK)
        Me.GroupBox1.Controls.Add(Me.ANS_AR)
        Me.GroupBox1.Controls.Add(Me.AC_SUM)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Cmb_AR_RANK1)
        Me.GroupBox1.Controls.Add(Me.AR_SUM)
        Me.GroupBox1.Controls.Add(Me.Cmb_AR_RANK2)
        Me.GroupBox1.Controls.Add(Me.Cmb_4color3)
        Me.GroupBox1.Controls.Add(Me.Cmb_4color2)
        Me.GroupBox1.Controls.Add(Me.lab_4color)
        Me.GroupBox1.Controls.Add(Me.Cmb_4color1)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(10, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(710, 210)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "アキシャル抵抗・コンデンサ　カラーコード　４色版"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 175)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 13)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "抵抗値入力"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(360, 170)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 27)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "→"
        '
        'uCtrl4color
        '
        Me.uCtrl4color.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.uCtrl4color.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uCtrl4color.Location = New System.Drawing.Point(420, 140)
        Me.uCtrl4color.MP4color1 = -99
        Me.uCtrl4color.MP4color2 = -99
        Me.uCtrl4color.MP4color3 = -99
        Me.uCtrl4color.MP4color4 = -99
        Me.uCtrl4color.MP4color5 = -99
        Me.uCtrl4color.MP5colorMODE = False
        Me.uCtrl4color.MPdispMOJI = True
        Me.uCtrl4color.MPSETUMEI = True
        Me.uCtrl4color.Name = "uCtrl4color"
        Me.uCtrl4color.Size = New System.Drawing.Size(215, 65)
        Me.uCtrl4color.TabIndex = 0
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(10, 140)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 13)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "○抵抗値からカラーコード表示"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(163, 13)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "○カラーコードから抵抗値算出"
        '
        'AC_COLOR4
        '
        Me.AC_COLOR4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AC_COLOR4.Location = New System.Drawing.Point(245, 165)
        Me.AC_COLOR4.Name = "AC_COLOR4"
        Me.AC_COLOR4.Size = New System.Drawing.Size(107, 32)
        Me.AC_COLOR4.TabIndex = 18
        Me.AC_COLOR4.Text = "カラーコード算出"
        Me.AC_COLOR4.UseVisualStyleBackColor = True
        '
        'cmbRtani4
        '
        Me.cmbRtani4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRtani4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbRtani4.FormattingEnabled = True
        Me.cmbRtani4.Location = New System.Drawing.Point(165, 170)
        Me.cmbRtani4.MaxDropDownItems = 10
        Me.cmbRtani4.Name = "cmbRtani4"
        Me.cmbRtani4.Size = New System.Drawing.Size(67, 24)
        Me.cmbRtani4.TabIndex = 17
        '
        'txt4color
        '
        Me.txt4color.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4color.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt4color.Location = New System.Drawing.Point(95, 170)
        Me.txt4color.MaxLength = 6
        Me.txt4color.Name = "txt4color"
        Me.txt4color.Size = New System.Drawing.Size(60, 26)
        Me.txt4color.TabIndex = 16
        Me.txt4color.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt4color.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(569, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "ランク/誤差"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(435, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "抵抗値/静電容量"
        '
        'ANS_AR_RK
        '
        Me.ANS_AR_RK.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ANS_AR_RK.Location = New System.Drawing.Point(564, 86)
        Me.ANS_AR_RK.Name = "ANS_AR_RK"
        Me.ANS_AR_RK.Size = New System.Drawing.Size(87, 26)
        Me.ANS_AR_RK.TabIndex = 12
        '
        'ANS_AR
        '
        Me.ANS_AR.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ANS_AR.Location = New System.Drawing.Point(449, 86)
        Me.ANS_AR.Name = "ANS_AR"
        Me.ANS_AR.Size = New System.Drawing.Size(99, 26)
        Me.ANS_AR.TabIndex = 11
        '
        'AC_SUM
        '
        Me.AC_SUM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AC_SUM.Location = New System.Drawing.Point(328, 97)
        Me.AC_SUM.Name = "AC_SUM"
        Me.AC_SUM.Size = New System.Drawing.Size(96, 32)
        Me.AC_SUM.TabIndex = 10
        Me.AC_SUM.Text = "静電容量計算"
        Me.AC_SUM.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(215, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "第４色"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(145, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "第３色"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(77, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "第２色"
        '
        'Cmb_AR_RANK1
        '
        Me.Cmb_AR_RANK1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_AR_RANK1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_AR_RANK1.FormattingEnabled = True
        Me.Cmb_AR_RANK1.Location = New System.Drawing.Point(218, 101)
        Me.Cmb_AR_RANK1.MaxDropDownItems = 10
        Me.Cmb_AR_RANK1.Name = "Cmb_AR_RANK1"
        Me.Cmb_AR_RANK1.Size = New System.Drawing.Size(81, 23)
        Me.Cmb_AR_RANK1.TabIndex = 6
        '
        'AR_SUM
        '
        Me.AR_SUM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AR_SUM.Location = New System.Drawing.Point(328, 61)
        Me.AR_SUM.Name = "AR_SUM"
        Me.AR_SUM.Size = New System.Drawing.Size(96, 32)
        Me.AR_SUM.TabIndex = 5
        Me.AR_SUM.Text = "抵抗値計算"
        Me.AR_SUM.UseVisualStyleBackColor = True
        '
        'Cmb_AR_RANK2
        '
        Me.Cmb_AR_RANK2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_AR_RANK2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_AR_RANK2.FormattingEnabled = True
        Me.Cmb_AR_RANK2.Location = New System.Drawing.Point(218, 67)
        Me.Cmb_AR_RANK2.Name = "Cmb_AR_RANK2"
        Me.Cmb_AR_RANK2.Size = New System.Drawing.Size(81, 23)
        Me.Cmb_AR_RANK2.TabIndex = 3
        '
        'Cmb_4color3
        '
        Me.Cmb_4color3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_4color3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_4color3.FormattingEnabled = True
        Me.Cmb_4color3.Location = New System.Drawing.Point(148, 67)
        Me.Cmb_4color3.MaxDropDownItems = 10
        Me.Cmb_4color3.Name = "Cmb_4color3"
        Me.Cmb_4color3.Size = New System.Drawing.Size(57, 23)
        Me.Cmb_4color3.TabIndex = 2
        '
        'Cmb_4color2
        '
        Me.Cmb_4color2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_4color2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_4color2.FormattingEnabled = True
        Me.Cmb_4color2.Location = New System.Drawing.Point(80, 67)
        Me.Cmb_4color2.MaxDropDownItems = 10
        Me.Cmb_4color2.Name = "Cmb_4color2"
        Me.Cmb_4color2.Size = New System.Drawing.Size(57, 23)
        Me.Cmb_4color2.TabIndex = 1
        '
        'lab_4color
        '
        Me.lab_4color.AutoSize = True
        Me.lab_4color.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lab_4color.Location = New System.Drawing.Point(10, 48)
        Me.lab_4color.Name = "lab_4color"
        Me.lab_4color.Size = New System.Drawing.Size(42, 13)
        Me.lab_4color.TabIndex = 1
        Me.lab_4color.Text = "第１色"
        '
        'Cmb_4color1
        '
        Me.Cmb_4color1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_4color1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_4color1.FormattingEnabled = True
        Me.Cmb_4color1.Location = New System.Drawing.Point(13, 67)
        Me.Cmb_4color1.MaxDropDownItems = 10
        Me.Cmb_4color1.Name = "Cmb_4color1"
        Me.Cmb_4color1.Size = New System.Drawing.Size(57, 23)
        Me.Cmb_4color1.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightGray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ENDStripMenuItem, Me.verStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(731, 26)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ENDStripMenuItem
        '
        Me.ENDStripMenuItem.Name = "ENDStripMenuItem"
        Me.ENDStripMenuItem.Size = New System.Drawing.Size(61, 22)
        Me.ENDStripMenuItem.Text = "終了(&E)"
        '
        'verStripMenuItem
        '
        Me.verStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripSeparator5, Me.MENU_VERinfo})
        Me.verStripMenuItem.Name = "verStripMenuItem"
        Me.verStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.verStripMenuItem.Text = "バージョン情報(&V)"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(157, 6)
        '
        'MENU_VERinfo
        '
        Me.MENU_VERinfo.Name = "MENU_VERinfo"
        Me.MENU_VERinfo.Size = New System.Drawing.Size(160, 22)
        Me.MENU_VERinfo.Text = "バージョン情報"
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.AC_COLOR5)
        Me.GroupBox2.Controls.Add(Me.txt5color)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.cmbRtani5)
        Me.GroupBox2.Controls.Add(Me.uCtrl5color)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Cmb_AR5_RANK2)
        Me.GroupBox2.Controls.Add(Me.Cmb_5color4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.ANS_AR5_RK)
        Me.GroupBox2.Controls.Add(Me.ANS_AR5)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.AR5_SUM)
        Me.GroupBox2.Controls.Add(Me.Cmb_5color3)
        Me.GroupBox2.Controls.Add(Me.Cmb_5color2)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Cmb_5color1)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(10, 255)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(712, 170)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "アキシャル抵抗　カラーコード　５色版"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(365, 135)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 27)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "→"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(163, 13)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "○カラーコードから抵抗値算出"
        '
        'AC_COLOR5
        '
        Me.AC_COLOR5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AC_COLOR5.Location = New System.Drawing.Point(245, 130)
        Me.AC_COLOR5.Name = "AC_COLOR5"
        Me.AC_COLOR5.Size = New System.Drawing.Size(107, 32)
        Me.AC_COLOR5.TabIndex = 26
        Me.AC_COLOR5.Text = "カラーコード算出"
        Me.AC_COLOR5.UseVisualStyleBackColor = True
        '
        'txt5color
        '
        Me.txt5color.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt5color.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt5color.Location = New System.Drawing.Point(105, 130)
        Me.txt5color.MaxLength = 6
        Me.txt5color.Name = "txt5color"
        Me.txt5color.Size = New System.Drawing.Size(60, 26)
        Me.txt5color.TabIndex = 25
        Me.txt5color.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt5color.WordWrap = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(20, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "抵抗値入力"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 105)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(163, 13)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "○抵抗値からカラーコード表示"
        '
        'cmbRtani5
        '
        Me.cmbRtani5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRtani5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbRtani5.FormattingEnabled = True
        Me.cmbRtani5.Location = New System.Drawing.Point(170, 130)
        Me.cmbRtani5.MaxDropDownItems = 10
        Me.cmbRtani5.Name = "cmbRtani5"
        Me.cmbRtani5.Size = New System.Drawing.Size(67, 23)
        Me.cmbRtani5.TabIndex = 18
        '
        'uCtrl5color
        '
        Me.uCtrl5color.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.uCtrl5color.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uCtrl5color.Location = New System.Drawing.Point(420, 105)
        Me.uCtrl5color.MP4color1 = -99
        Me.uCtrl5color.MP4color2 = -99
        Me.uCtrl5color.MP4color3 = -99
        Me.uCtrl5color.MP4color4 = -99
        Me.uCtrl5color.MP4color5 = -99
        Me.uCtrl5color.MP5colorMODE = True
        Me.uCtrl5color.MPdispMOJI = True
        Me.uCtrl5color.MPSETUMEI = True
        Me.uCtrl5color.Name = "uCtrl5color"
        Me.uCtrl5color.Size = New System.Drawing.Size(250, 60)
        Me.uCtrl5color.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(292, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "第５色"
        '
        'Cmb_AR5_RANK2
        '
        Me.Cmb_AR5_RANK2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_AR5_RANK2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_AR5_RANK2.FormattingEnabled = True
        Me.Cmb_AR5_RANK2.Location = New System.Drawing.Point(295, 63)
        Me.Cmb_AR5_RANK2.Name = "Cmb_AR5_RANK2"
        Me.Cmb_AR5_RANK2.Size = New System.Drawing.Size(59, 23)
        Me.Cmb_AR5_RANK2.TabIndex = 16
        '
        'Cmb_5color4
        '
        Me.Cmb_5color4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_5color4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_5color4.FormattingEnabled = True
        Me.Cmb_5color4.Location = New System.Drawing.Point(225, 63)
        Me.Cmb_5color4.MaxDropDownItems = 10
        Me.Cmb_5color4.Name = "Cmb_5color4"
        Me.Cmb_5color4.Size = New System.Drawing.Size(59, 23)
        Me.Cmb_5color4.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(615, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "ランク/誤差"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(485, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "抵抗値/静電容量"
        '
        'ANS_AR5_RK
        '
        Me.ANS_AR5_RK.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ANS_AR5_RK.Location = New System.Drawing.Point(615, 70)
        Me.ANS_AR5_RK.Name = "ANS_AR5_RK"
        Me.ANS_AR5_RK.Size = New System.Drawing.Size(87, 26)
        Me.ANS_AR5_RK.TabIndex = 12
        '
        'ANS_AR5
        '
        Me.ANS_AR5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ANS_AR5.Location = New System.Drawing.Point(495, 70)
        Me.ANS_AR5.Name = "ANS_AR5"
        Me.ANS_AR5.Size = New System.Drawing.Size(99, 26)
        Me.ANS_AR5.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(222, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "第４色"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(152, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "第３色"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(84, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "第２色"
        '
        'AR5_SUM
        '
        Me.AR5_SUM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AR5_SUM.Location = New System.Drawing.Point(375, 60)
        Me.AR5_SUM.Name = "AR5_SUM"
        Me.AR5_SUM.Size = New System.Drawing.Size(96, 32)
        Me.AR5_SUM.TabIndex = 5
        Me.AR5_SUM.Text = "抵抗値計算"
        Me.AR5_SUM.UseVisualStyleBackColor = True
        '
        'Cmb_5color3
        '
        Me.Cmb_5color3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_5color3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_5color3.FormattingEnabled = True
        Me.Cmb_5color3.Location = New System.Drawing.Point(155, 63)
        Me.Cmb_5color3.MaxDropDownItems = 10
        Me.Cmb_5color3.Name = "Cmb_5color3"
        Me.Cmb_5color3.Size = New System.Drawing.Size(59, 23)
        Me.Cmb_5color3.TabIndex = 3
        '
        'Cmb_5color2
        '
        Me.Cmb_5color2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_5color2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_5color2.FormattingEnabled = True
        Me.Cmb_5color2.Location = New System.Drawing.Point(87, 63)
        Me.Cmb_5color2.MaxDropDownItems = 10
        Me.Cmb_5color2.Name = "Cmb_5color2"
        Me.Cmb_5color2.Size = New System.Drawing.Size(59, 23)
        Me.Cmb_5color2.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "第１色"
        '
        'Cmb_5color1
        '
        Me.Cmb_5color1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_5color1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_5color1.FormattingEnabled = True
        Me.Cmb_5color1.Location = New System.Drawing.Point(18, 63)
        Me.Cmb_5color1.MaxDropDownItems = 10
        Me.Cmb_5color1.Name = "Cmb_5color1"
        Me.Cmb_5color1.Size = New System.Drawing.Size(59, 23)
        Me.Cmb_5color1.TabIndex = 0
        '
        'grpChip4
        '
        Me.grpChip4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.grpChip4.BackColor = System.Drawing.SystemColors.Control
        Me.grpChip4.Controls.Add(Me.Label15)
        Me.grpChip4.Controls.Add(Me.cmb_cipMODE)
        Me.grpChip4.Controls.Add(Me.Labcip4)
        Me.grpChip4.Controls.Add(Me.Cmb_4chip4)
        Me.grpChip4.Controls.Add(Me.Label13)
        Me.grpChip4.Controls.Add(Me.ANS_CR4)
        Me.grpChip4.Controls.Add(Me.Label14)
        Me.grpChip4.Controls.Add(Me.Label16)
        Me.grpChip4.Controls.Add(Me.CR4_SUM)
        Me.grpChip4.Controls.Add(Me.Cmb_4chip3)
        Me.grpChip4.Controls.Add(Me.Cmb_4chip2)
        Me.grpChip4.Controls.Add(Me.Label20)
        Me.grpChip4.Controls.Add(Me.Cmb_4chip1)
        Me.grpChip4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpChip4.ForeColor = System.Drawing.Color.Black
        Me.grpChip4.Location = New System.Drawing.Point(10, 435)
        Me.grpChip4.Name = "grpChip4"
        Me.grpChip4.Size = New System.Drawing.Size(710, 90)
        Me.grpChip4.TabIndex = 4
        Me.grpChip4.TabStop = False
        Me.grpChip4.Text = "チップ抵抗 ３桁／４桁　表示"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "３桁／４桁選択"
        '
        'cmb_cipMODE
        '
        Me.cmb_cipMODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_cipMODE.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb_cipMODE.FormattingEnabled = True
        Me.cmb_cipMODE.Location = New System.Drawing.Point(20, 55)
        Me.cmb_cipMODE.MaxDropDownItems = 10
        Me.cmb_cipMODE.Name = "cmb_cipMODE"
        Me.cmb_cipMODE.Size = New System.Drawing.Size(85, 21)
        Me.cmb_cipMODE.TabIndex = 16
        '
        'Labcip4
        '
        Me.Labcip4.AutoSize = True
        Me.Labcip4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labcip4.Location = New System.Drawing.Point(330, 35)
        Me.Labcip4.Name = "Labcip4"
        Me.Labcip4.Size = New System.Drawing.Size(42, 13)
        Me.Labcip4.TabIndex = 15
        Me.Labcip4.Text = "第４桁"
        '
        'Cmb_4chip4
        '
        Me.Cmb_4chip4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_4chip4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_4chip4.FormattingEnabled = True
        Me.Cmb_4chip4.Location = New System.Drawing.Point(333, 55)
        Me.Cmb_4chip4.MaxDropDownItems = 10
        Me.Cmb_4chip4.Name = "Cmb_4chip4"
        Me.Cmb_4chip4.Size = New System.Drawing.Size(51, 21)
        Me.Cmb_4chip4.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(563, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "抵抗値"
        '
        'ANS_CR4
        '
        Me.ANS_CR4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ANS_CR4.Location = New System.Drawing.Point(560, 60)
        Me.ANS_CR4.Name = "ANS_CR4"
        Me.ANS_CR4.Size = New System.Drawing.Size(99, 20)
        Me.ANS_CR4.TabIndex = 11
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(265, 35)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "第３桁"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(200, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "第２桁"
        '
        'CR4_SUM
        '
        Me.CR4_SUM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CR4_SUM.Location = New System.Drawing.Point(442, 50)
        Me.CR4_SUM.Name = "CR4_SUM"
        Me.CR4_SUM.Size = New System.Drawing.Size(96, 32)
        Me.CR4_SUM.TabIndex = 5
        Me.CR4_SUM.Text = "抵抗値計算"
        Me.CR4_SUM.UseVisualStyleBackColor = True
        '
        'Cmb_4chip3
        '
        Me.Cmb_4chip3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_4chip3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_4chip3.FormattingEnabled = True
        Me.Cmb_4chip3.Location = New System.Drawing.Point(268, 55)
        Me.Cmb_4chip3.MaxDropDownItems = 10
        Me.Cmb_4chip3.Name = "Cmb_4chip3"
        Me.Cmb_4chip3.Size = New System.Drawing.Size(51, 21)
        Me.Cmb_4chip3.TabIndex = 3
        '
        'Cmb_4chip2
        '
        Me.Cmb_4chip2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_4chip2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_4chip2.FormattingEnabled = True
        Me.Cmb_4chip2.Location = New System.Drawing.Point(203, 55)
        Me.Cmb_4chip2.MaxDropDownItems = 10
        Me.Cmb_4chip2.Name = "Cmb_4chip2"
        Me.Cmb_4chip2.Size = New System.Drawing.Size(51, 21)
        Me.Cmb_4chip2.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(136, 35)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "第１桁"
        '
        'Cmb_4chip1
        '
        Me.Cmb_4chip1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_4chip1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_4chip1.FormattingEnabled = True
        Me.Cmb_4chip1.Location = New System.Drawing.Point(139, 55)
        Me.Cmb_4chip1.MaxDropDownItems = 10
        Me.Cmb_4chip1.Name = "Cmb_4chip1"
        Me.Cmb_4chip1.Size = New System.Drawing.Size(51, 21)
        Me.Cmb_4chip1.TabIndex = 0
        '
        'FRMchk_jos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(731, 530)
        Me.Controls.Add(Me.grpChip4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRMchk_jos"
        Me.Text = "抵抗値読取 .net"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpChip4.ResumeLayout(False)
        Me.grpChip4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmb_4color2 As System.Windows.Forms.ComboBox
    Friend WithEvents lab_4color As System.Windows.Forms.Label
    Friend WithEvents Cmb_4color1 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_AR_RANK2 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_4color3 As System.Windows.Forms.ComboBox
    Friend WithEvents AR_SUM As System.Windows.Forms.Button
    Friend WithEvents Cmb_AR_RANK1 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ENDStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents verStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AC_SUM As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ANS_AR_RK As System.Windows.Forms.TextBox
    Friend WithEvents ANS_AR As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ANS_AR5_RK As System.Windows.Forms.TextBox
    Friend WithEvents ANS_AR5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AR5_SUM As System.Windows.Forms.Button
    Friend WithEvents Cmb_5color3 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_5color2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Cmb_5color1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Cmb_AR5_RANK2 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_5color4 As System.Windows.Forms.ComboBox
    Friend WithEvents grpChip4 As System.Windows.Forms.GroupBox
    Friend WithEvents Labcip4 As System.Windows.Forms.Label
    Friend WithEvents Cmb_4chip4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ANS_CR4 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CR4_SUM As System.Windows.Forms.Button
    Friend WithEvents Cmb_4chip3 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_4chip2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Cmb_4chip1 As System.Windows.Forms.ComboBox
    Friend WithEvents MENU_VERinfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AC_COLOR4 As System.Windows.Forms.Button
    Friend WithEvents cmbRtani4 As System.Windows.Forms.ComboBox
    Friend WithEvents txt4color As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents uCtrl4color As ctrl4color.ctrl4color
    Friend WithEvents uCtrl5color As ctrl4color.ctrl4color
    Friend WithEvents cmb_cipMODE As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRtani5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txt5color As System.Windows.Forms.TextBox
    Friend WithEvents AC_COLOR5 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

End Class
