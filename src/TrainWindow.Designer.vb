<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrainWindow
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl3210 As System.Windows.Forms.Label
    Friend WithEvents lblMaruBatu As System.Windows.Forms.Label
    Friend WithEvents lblPoints As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TrainWindow))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl3210 = New System.Windows.Forms.Label()
        Me.lblMaruBatu = New System.Windows.Forms.Label()
        Me.lblPoints = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 128.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(350, 170)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "WWW"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3210
        '
        Me.lbl3210.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl3210.Font = New System.Drawing.Font("ＭＳ ゴシック", 120.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3210.ForeColor = System.Drawing.Color.Teal
        Me.lbl3210.Location = New System.Drawing.Point(200, 112)
        Me.lbl3210.Name = "lbl3210"
        Me.lbl3210.Size = New System.Drawing.Size(150, 150)
        Me.lbl3210.TabIndex = 1
        Me.lbl3210.Text = "3"
        Me.lbl3210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl3210.Visible = False
        '
        'lblMaruBatu
        '
        Me.lblMaruBatu.Font = New System.Drawing.Font("ＭＳ ゴシック", 128.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruBatu.ForeColor = System.Drawing.Color.Red
        Me.lblMaruBatu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaruBatu.Location = New System.Drawing.Point(368, 8)
        Me.lblMaruBatu.Name = "lblMaruBatu"
        Me.lblMaruBatu.Size = New System.Drawing.Size(232, 164)
        Me.lblMaruBatu.TabIndex = 2
        Me.lblMaruBatu.Text = "○"
        Me.lblMaruBatu.Visible = False
        '
        'lblPoints
        '
        Me.lblPoints.AutoSize = True
        Me.lblPoints.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPoints.Font = New System.Drawing.Font("ＭＳ ゴシック", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPoints.ForeColor = System.Drawing.Color.Blue
        Me.lblPoints.Location = New System.Drawing.Point(116, 212)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.Size = New System.Drawing.Size(316, 128)
        Me.lblPoints.TabIndex = 3
        Me.lblPoints.Text = "得点:12点" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "合計;24点"
        Me.lblPoints.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(40, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(508, 132)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "終了..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ハイスコア更新!"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'TrainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(594, 368)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPoints)
        Me.Controls.Add(Me.lblMaruBatu)
        Me.Controls.Add(Me.lbl3210)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TrainWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NOZOMI -Hayate Version- / PrireZa(C)1992/2008"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
