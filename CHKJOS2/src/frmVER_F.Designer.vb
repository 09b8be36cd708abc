<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVER_F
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
        Me.labTITLE = New System.Windows.Forms.Label
        Me.labVER = New System.Windows.Forms.Label
        Me.BTN_OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'labTITLE
        '
        Me.labTITLE.AutoSize = True
        Me.labTITLE.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labTITLE.Location = New System.Drawing.Point(20, 20)
        Me.labTITLE.Name = "labTITLE"
        Me.labTITLE.TabIndex = 0
        Me.labTITLE.Text = "抵抗値読取 .net"
        '
        'labVER
        '
        Me.labVER.AutoSize = True
        Me.labVER.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labVER.Location = New System.Drawing.Point(20, 55)
        Me.labVER.Name = "labVER"
        Me.labVER.TabIndex = 1
        '
        'BTN_OK
        '
        Me.BTN_OK.Location = New System.Drawing.Point(95, 85)
        Me.BTN_OK.Name = "BTN_OK"
        Me.BTN_OK.Size = New System.Drawing.Size(80, 28)
        Me.BTN_OK.TabIndex = 2
        Me.BTN_OK.Text = "OK"
        Me.BTN_OK.UseVisualStyleBackColor = True
        '
        'frmVER_F
        '
        Me.AcceptButton = Me.BTN_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 125)
        Me.Controls.Add(Me.BTN_OK)
        Me.Controls.Add(Me.labVER)
        Me.Controls.Add(Me.labTITLE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVER_F"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "バージョン情報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents labTITLE As System.Windows.Forms.Label
    Friend WithEvents labVER As System.Windows.Forms.Label
    Friend WithEvents BTN_OK As System.Windows.Forms.Button

End Class
