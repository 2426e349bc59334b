<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRehearsal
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNo = New System.Windows.Forms.Label
        Me.lblKanji = New System.Windows.Forms.Label
        Me.txtKana = New System.Windows.Forms.TextBox
        Me.btnA = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.Label
        Me.btnB = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblNo
        '
        Me.lblNo.Location = New System.Drawing.Point(12, 9)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(100, 20)
        Me.lblNo.TabIndex = 0
        '
        'lblKanji
        '
        Me.lblKanji.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanji.Location = New System.Drawing.Point(12, 32)
        Me.lblKanji.Name = "lblKanji"
        Me.lblKanji.Size = New System.Drawing.Size(256, 60)
        Me.lblKanji.TabIndex = 1
        Me.lblKanji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKana
        '
        Me.txtKana.Location = New System.Drawing.Point(45, 104)
        Me.txtKana.Name = "txtKana"
        Me.txtKana.Size = New System.Drawing.Size(190, 19)
        Me.txtKana.TabIndex = 2
        '
        'btnA
        '
        Me.btnA.BackColor = System.Drawing.SystemColors.Control
        Me.btnA.Location = New System.Drawing.Point(62, 135)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(156, 28)
        Me.btnA.TabIndex = 3
        Me.btnA.Text = "答え合わせ"
        Me.btnA.UseVisualStyleBackColor = False
        '
        'lblMsg
        '
        Me.lblMsg.Location = New System.Drawing.Point(12, 175)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(256, 36)
        Me.lblMsg.TabIndex = 4
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnB
        '
        Me.btnB.BackColor = System.Drawing.SystemColors.Control
        Me.btnB.Location = New System.Drawing.Point(62, 220)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(156, 28)
        Me.btnB.TabIndex = 5
        Me.btnB.Text = "戻る"
        Me.btnB.UseVisualStyleBackColor = False
        '
        'frmRehearsal
        '
        Me.AcceptButton = Me.btnA
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(280, 260)
        Me.Controls.Add(Me.btnB)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.btnA)
        Me.Controls.Add(Me.txtKana)
        Me.Controls.Add(Me.lblKanji)
        Me.Controls.Add(Me.lblNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRehearsal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "リハーサル"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents lblKanji As System.Windows.Forms.Label
    Friend WithEvents txtKana As System.Windows.Forms.TextBox
    Friend WithEvents btnA As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents btnB As System.Windows.Forms.Button

End Class
