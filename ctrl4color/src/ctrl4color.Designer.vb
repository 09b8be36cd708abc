<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrl4color
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panTIKOUKI = New System.Windows.Forms.Panel()
        Me.PIC4_color5 = New System.Windows.Forms.PictureBox()
        Me.PIC4_color4 = New System.Windows.Forms.PictureBox()
        Me.PIC4_color3 = New System.Windows.Forms.PictureBox()
        Me.PIC4_color2 = New System.Windows.Forms.PictureBox()
        Me.PIC4_color1 = New System.Windows.Forms.PictureBox()
        Me.labColor4 = New System.Windows.Forms.Label()
        Me.labColor3 = New System.Windows.Forms.Label()
        Me.labColor2 = New System.Windows.Forms.Label()
        Me.labColor1 = New System.Windows.Forms.Label()
        Me.labColor5 = New System.Windows.Forms.Label()
        Me.lbltyui = New System.Windows.Forms.Label()
        Me.panTIKOUKI.SuspendLayout()
        CType(Me.PIC4_color5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC4_color4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC4_color3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC4_color2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC4_color1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panTIKOUKI
        '
        Me.panTIKOUKI.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.panTIKOUKI.BackColor = System.Drawing.Color.MistyRose
        Me.panTIKOUKI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panTIKOUKI.Controls.Add(Me.PIC4_color5)
        Me.panTIKOUKI.Controls.Add(Me.PIC4_color4)
        Me.panTIKOUKI.Controls.Add(Me.PIC4_color3)
        Me.panTIKOUKI.Controls.Add(Me.PIC4_color2)
        Me.panTIKOUKI.Controls.Add(Me.PIC4_color1)
        Me.panTIKOUKI.Location = New System.Drawing.Point(0, 25)
        Me.panTIKOUKI.Name = "panTIKOUKI"
        Me.panTIKOUKI.Size = New System.Drawing.Size(85, 35)
        Me.panTIKOUKI.TabIndex = 0
        '
        'PIC4_color5
        '
        Me.PIC4_color5.BackColor = System.Drawing.Color.White
        Me.PIC4_color5.Location = New System.Drawing.Point(65, -1)
        Me.PIC4_color5.Name = "PIC4_color5"
        Me.PIC4_color5.Size = New System.Drawing.Size(10, 35)
        Me.PIC4_color5.TabIndex = 14
        Me.PIC4_color5.TabStop = False
        '
        'PIC4_color4
        '
        Me.PIC4_color4.BackColor = System.Drawing.Color.White
        Me.PIC4_color4.Location = New System.Drawing.Point(50, 0)
        Me.PIC4_color4.Name = "PIC4_color4"
        Me.PIC4_color4.Size = New System.Drawing.Size(10, 35)
        Me.PIC4_color4.TabIndex = 3
        Me.PIC4_color4.TabStop = False
        '
        'PIC4_color3
        '
        Me.PIC4_color3.BackColor = System.Drawing.Color.White
        Me.PIC4_color3.Location = New System.Drawing.Point(35, 0)
        Me.PIC4_color3.Name = "PIC4_color3"
        Me.PIC4_color3.Size = New System.Drawing.Size(10, 35)
        Me.PIC4_color3.TabIndex = 2
        Me.PIC4_color3.TabStop = False
        '
        'PIC4_color2
        '
        Me.PIC4_color2.BackColor = System.Drawing.Color.White
        Me.PIC4_color2.Location = New System.Drawing.Point(20, 0)
        Me.PIC4_color2.Name = "PIC4_color2"
        Me.PIC4_color2.Size = New System.Drawing.Size(10, 35)
        Me.PIC4_color2.TabIndex = 1
        Me.PIC4_color2.TabStop = False
        '
        'PIC4_color1
        '
        Me.PIC4_color1.BackColor = System.Drawing.Color.White
        Me.PIC4_color1.Location = New System.Drawing.Point(5, 0)
        Me.PIC4_color1.Name = "PIC4_color1"
        Me.PIC4_color1.Size = New System.Drawing.Size(10, 35)
        Me.PIC4_color1.TabIndex = 0
        Me.PIC4_color1.TabStop = False
        '
        'labColor4
        '
        Me.labColor4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColor4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labColor4.Location = New System.Drawing.Point(185, 30)
        Me.labColor4.Name = "labColor4"
        Me.labColor4.Size = New System.Drawing.Size(25, 25)
        Me.labColor4.TabIndex = 12
        Me.labColor4.Text = "赤"
        Me.labColor4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labColor3
        '
        Me.labColor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColor3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labColor3.Location = New System.Drawing.Point(155, 30)
        Me.labColor3.Name = "labColor3"
        Me.labColor3.Size = New System.Drawing.Size(25, 25)
        Me.labColor3.TabIndex = 11
        Me.labColor3.Text = "赤"
        Me.labColor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labColor2
        '
        Me.labColor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColor2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labColor2.Location = New System.Drawing.Point(125, 30)
        Me.labColor2.Name = "labColor2"
        Me.labColor2.Size = New System.Drawing.Size(25, 25)
        Me.labColor2.TabIndex = 10
        Me.labColor2.Text = "赤"
        Me.labColor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labColor1
        '
        Me.labColor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColor1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labColor1.Location = New System.Drawing.Point(95, 30)
        Me.labColor1.Name = "labColor1"
        Me.labColor1.Size = New System.Drawing.Size(25, 25)
        Me.labColor1.TabIndex = 9
        Me.labColor1.Text = "赤"
        Me.labColor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labColor5
        '
        Me.labColor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColor5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labColor5.Location = New System.Drawing.Point(215, 30)
        Me.labColor5.Name = "labColor5"
        Me.labColor5.Size = New System.Drawing.Size(25, 25)
        Me.labColor5.TabIndex = 13
        Me.labColor5.Text = "赤"
        Me.labColor5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltyui
        '
        Me.lbltyui.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltyui.Location = New System.Drawing.Point(65, 0)
        Me.lbltyui.Name = "lbltyui"
        Me.lbltyui.Size = New System.Drawing.Size(175, 25)
        Me.lbltyui.TabIndex = 14
        Me.lbltyui.Text = "第4色は抵抗値には関係ないため、固定色としています。"
        '
        'ctrl4color
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.lbltyui)
        Me.Controls.Add(Me.labColor5)
        Me.Controls.Add(Me.labColor4)
        Me.Controls.Add(Me.labColor3)
        Me.Controls.Add(Me.labColor2)
        Me.Controls.Add(Me.labColor1)
        Me.Controls.Add(Me.panTIKOUKI)
        Me.Name = "ctrl4color"
        Me.Size = New System.Drawing.Size(250, 62)
        Me.panTIKOUKI.ResumeLayout(False)
        CType(Me.PIC4_color5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC4_color4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC4_color3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC4_color2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC4_color1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents panTIKOUKI As System.Windows.Forms.Panel
    Friend WithEvents PIC4_color4 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC4_color3 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC4_color2 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC4_color1 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC4_color5 As System.Windows.Forms.PictureBox
    Friend WithEvents labColor4 As System.Windows.Forms.Label
    Friend WithEvents labColor3 As System.Windows.Forms.Label
    Friend WithEvents labColor2 As System.Windows.Forms.Label
    Friend WithEvents labColor1 As System.Windows.Forms.Label
    Friend WithEvents labColor5 As System.Windows.Forms.Label
    Friend WithEvents lbltyui As System.Windows.Forms.Label

End Class
