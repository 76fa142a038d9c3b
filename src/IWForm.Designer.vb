<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IWForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IWForm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblW1 = New System.Windows.Forms.Label
        Me.lblW2 = New System.Windows.Forms.Label
        Me.lblW3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "今 見えたボード上の3文字を答えて下さい。"
        'lblW1
        Me.lblW1.BackColor = System.Drawing.Color.Navy
        Me.lblW1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblW1.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblW1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblW1.Location = New System.Drawing.Point(8, 40)
        Me.lblW1.Name = "lblW1"
        Me.lblW1.Size = New System.Drawing.Size(88, 108)
        Me.lblW1.TabIndex = 1
        Me.lblW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblW2
        Me.lblW2.BackColor = System.Drawing.Color.Navy
        Me.lblW2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblW2.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblW2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblW2.Location = New System.Drawing.Point(104, 40)
        Me.lblW2.Name = "lblW2"
        Me.lblW2.Size = New System.Drawing.Size(88, 108)
        Me.lblW2.TabIndex = 1
        Me.lblW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblW3
        Me.lblW3.BackColor = System.Drawing.Color.Navy
        Me.lblW3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblW3.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblW3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblW3.Location = New System.Drawing.Point(200, 40)
        Me.lblW3.Name = "lblW3"
        Me.lblW3.Size = New System.Drawing.Size(88, 108)
        Me.lblW3.TabIndex = 1
        Me.lblW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'IWForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(296, 154)
        Me.Controls.Add(Me.lblW3)
        Me.Controls.Add(Me.lblW2)
        Me.Controls.Add(Me.lblW1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IWForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NOZOMI"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblW1 As System.Windows.Forms.Label
    Friend WithEvents lblW2 As System.Windows.Forms.Label
    Friend WithEvents lblW3 As System.Windows.Forms.Label
End Class
