<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKanken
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKanken))
        Me.btnR = New System.Windows.Forms.Button
        Me.btnT = New System.Windows.Forms.Button
        Me.btnC = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnR
        '
        Me.btnR.BackColor = System.Drawing.SystemColors.Control
        Me.btnR.Location = New System.Drawing.Point(45, 12)
        Me.btnR.Name = "btnR"
        Me.btnR.Size = New System.Drawing.Size(156, 28)
        Me.btnR.TabIndex = 0
        Me.btnR.Text = "リハーサル"
        Me.btnR.UseVisualStyleBackColor = False
        '
        'btnT
        '
        Me.btnT.BackColor = System.Drawing.SystemColors.Control
        Me.btnT.Location = New System.Drawing.Point(45, 57)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(156, 28)
        Me.btnT.TabIndex = 1
        Me.btnT.Text = "検定開始"
        Me.btnT.UseVisualStyleBackColor = False
        '
        'btnC
        '
        Me.btnC.BackColor = System.Drawing.SystemColors.Control
        Me.btnC.Location = New System.Drawing.Point(45, 104)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(156, 28)
        Me.btnC.TabIndex = 2
        Me.btnC.Text = "終了"
        Me.btnC.UseVisualStyleBackColor = False
        '
        'frmKanken
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(244, 163)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btnT)
        Me.Controls.Add(Me.btnR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKanken"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "漢字検定3級読み"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnR As System.Windows.Forms.Button
    Friend WithEvents btnT As System.Windows.Forms.Button
    Friend WithEvents btnC As System.Windows.Forms.Button

End Class
