<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class akbCalendar
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(akbCalendar))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.kari = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.kotoba2 = New System.Windows.Forms.Label
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.kotoba0 = New System.Windows.Forms.Label
        Me.kotoba1 = New System.Windows.Forms.Label
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.kotoba3 = New System.Windows.Forms.Label
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.hika0 = New System.Windows.Forms.Label
        Me.hika1 = New System.Windows.Forms.Label
        Me.hika3 = New System.Windows.Forms.Label
        Me.hika2 = New System.Windows.Forms.Label
        Me.hika5 = New System.Windows.Forms.Label
        Me.hika4 = New System.Windows.Forms.Label
        Me.hika7 = New System.Windows.Forms.Label
        Me.hika6 = New System.Windows.Forms.Label
        Me.hika9 = New System.Windows.Forms.Label
        Me.hika8 = New System.Windows.Forms.Label
        Me.hika11 = New System.Windows.Forms.Label
        Me.hika10 = New System.Windows.Forms.Label
        Me.mas1 = New System.Windows.Forms.PictureBox
        Me.mas0 = New System.Windows.Forms.PictureBox
        Me.ma2 = New System.Windows.Forms.PictureBox
        Me.ma4 = New System.Windows.Forms.PictureBox
        Me.ma3 = New System.Windows.Forms.PictureBox
        Me.ma1 = New System.Windows.Forms.PictureBox
        Me.ma0 = New System.Windows.Forms.PictureBox
        Me.waku0 = New System.Windows.Forms.PictureBox
        CType(Me.mas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mas0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ma2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ma4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ma3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ma1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ma0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.waku0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'kari
        '
        Me.kari.BackColor = System.Drawing.Color.White
        Me.kari.Location = New System.Drawing.Point(577, 308)
        Me.kari.Name = "kari"
        Me.kari.Size = New System.Drawing.Size(81, 35)
        Me.kari.TabIndex = 6
        Me.kari.Text = "5"
        Me.kari.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 10000
        '
        'kotoba2
        '
        Me.kotoba2.BackColor = System.Drawing.Color.Transparent
        Me.kotoba2.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kotoba2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.kotoba2.Location = New System.Drawing.Point(196, 405)
        Me.kotoba2.Name = "kotoba2"
        Me.kotoba2.Size = New System.Drawing.Size(286, 35)
        Me.kotoba2.TabIndex = 9
        Me.kotoba2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.kotoba2.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 30
        '
        'kotoba0
        '
        Me.kotoba0.AutoSize = True
        Me.kotoba0.BackColor = System.Drawing.Color.Transparent
        Me.kotoba0.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kotoba0.ForeColor = System.Drawing.Color.RoyalBlue
        Me.kotoba0.Location = New System.Drawing.Point(79, 405)
        Me.kotoba0.Name = "kotoba0"
        Me.kotoba0.Size = New System.Drawing.Size(115, 35)
        Me.kotoba0.TabIndex = 10
        Me.kotoba0.Text = "今日は"
        Me.kotoba0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.kotoba0.Visible = False
        '
        'kotoba1
        '
        Me.kotoba1.AutoSize = True
        Me.kotoba1.BackColor = System.Drawing.Color.Transparent
        Me.kotoba1.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kotoba1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.kotoba1.Location = New System.Drawing.Point(488, 405)
        Me.kotoba1.Name = "kotoba1"
        Me.kotoba1.Size = New System.Drawing.Size(74, 35)
        Me.kotoba1.TabIndex = 11
        Me.kotoba1.Text = "です"
        Me.kotoba1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.kotoba1.Visible = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 500
        '
        'kotoba3
        '
        Me.kotoba3.AutoSize = True
        Me.kotoba3.BackColor = System.Drawing.Color.Transparent
        Me.kotoba3.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kotoba3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.kotoba3.Location = New System.Drawing.Point(80, 19)
        Me.kotoba3.Name = "kotoba3"
        Me.kotoba3.Size = New System.Drawing.Size(92, 27)
        Me.kotoba3.TabIndex = 13
        Me.kotoba3.Text = "0:00:00"
        Me.kotoba3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.kotoba3.Visible = False
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        '
        'Timer6
        '
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 50
        '
        'hika0
        '
        Me.hika0.BackColor = System.Drawing.Color.Yellow
        Me.hika0.Location = New System.Drawing.Point(148, 54)
        Me.hika0.Name = "hika0"
        Me.hika0.Size = New System.Drawing.Size(24, 24)
        Me.hika0.TabIndex = 14
        Me.hika0.Visible = False
        '
        'hika1
        '
        Me.hika1.BackColor = System.Drawing.Color.Aqua
        Me.hika1.Location = New System.Drawing.Point(266, 54)
        Me.hika1.Name = "hika1"
        Me.hika1.Size = New System.Drawing.Size(24, 24)
        Me.hika1.TabIndex = 15
        Me.hika1.Visible = False
        '
        'hika3
        '
        Me.hika3.BackColor = System.Drawing.Color.Aqua
        Me.hika3.Location = New System.Drawing.Point(502, 54)
        Me.hika3.Name = "hika3"
        Me.hika3.Size = New System.Drawing.Size(24, 24)
        Me.hika3.TabIndex = 17
        Me.hika3.Visible = False
        '
        'hika2
        '
        Me.hika2.BackColor = System.Drawing.Color.Yellow
        Me.hika2.Location = New System.Drawing.Point(384, 54)
        Me.hika2.Name = "hika2"
        Me.hika2.Size = New System.Drawing.Size(24, 24)
        Me.hika2.TabIndex = 16
        Me.hika2.Visible = False
        '
        'hika5
        '
        Me.hika5.BackColor = System.Drawing.Color.Aqua
        Me.hika5.Location = New System.Drawing.Point(504, 272)
        Me.hika5.Name = "hika5"
        Me.hika5.Size = New System.Drawing.Size(24, 24)
        Me.hika5.TabIndex = 19
        Me.hika5.Visible = False
        '
        'hika4
        '
        Me.hika4.BackColor = System.Drawing.Color.Yellow
        Me.hika4.Location = New System.Drawing.Point(504, 163)
        Me.hika4.Name = "hika4"
        Me.hika4.Size = New System.Drawing.Size(24, 24)
        Me.hika4.TabIndex = 18
        Me.hika4.Visible = False
        '
        'hika7
        '
        Me.hika7.BackColor = System.Drawing.Color.Aqua
        Me.hika7.Location = New System.Drawing.Point(384, 381)
        Me.hika7.Name = "hika7"
        Me.hika7.Size = New System.Drawing.Size(24, 24)
        Me.hika7.TabIndex = 21
        Me.hika7.Visible = False
        '
        'hika6
        '
        Me.hika6.BackColor = System.Drawing.Color.Yellow
        Me.hika6.Location = New System.Drawing.Point(502, 381)
        Me.hika6.Name = "hika6"
        Me.hika6.Size = New System.Drawing.Size(24, 24)
        Me.hika6.TabIndex = 20
        Me.hika6.Visible = False
        '
        'hika9
        '
        Me.hika9.BackColor = System.Drawing.Color.Aqua
        Me.hika9.Location = New System.Drawing.Point(148, 381)
        Me.hika9.Name = "hika9"
        Me.hika9.Size = New System.Drawing.Size(24, 24)
        Me.hika9.TabIndex = 23
        Me.hika9.Visible = False
        '
        'hika8
        '
        Me.hika8.BackColor = System.Drawing.Color.Yellow
        Me.hika8.Location = New System.Drawing.Point(266, 381)
        Me.hika8.Name = "hika8"
        Me.hika8.Size = New System.Drawing.Size(24, 24)
        Me.hika8.TabIndex = 22
        Me.hika8.Visible = False
        '
        'hika11
        '
        Me.hika11.BackColor = System.Drawing.Color.Aqua
        Me.hika11.Location = New System.Drawing.Point(148, 163)
        Me.hika11.Name = "hika11"
        Me.hika11.Size = New System.Drawing.Size(24, 24)
        Me.hika11.TabIndex = 25
        Me.hika11.Visible = False
        '
        'hika10
        '
        Me.hika10.BackColor = System.Drawing.Color.Yellow
        Me.hika10.Location = New System.Drawing.Point(148, 272)
        Me.hika10.Name = "hika10"
        Me.hika10.Size = New System.Drawing.Size(24, 24)
        Me.hika10.TabIndex = 24
        Me.hika10.Visible = False
        '
        'mas1
        '
        Me.mas1.Location = New System.Drawing.Point(269, -2)
        Me.mas1.Name = "mas1"
        Me.mas1.Size = New System.Drawing.Size(141, 178)
        Me.mas1.TabIndex = 8
        Me.mas1.TabStop = False
        '
        'mas0
        '
        Me.mas0.Location = New System.Drawing.Point(268, 277)
        Me.mas0.Name = "mas0"
        Me.mas0.Size = New System.Drawing.Size(141, 125)
        Me.mas0.TabIndex = 7
        Me.mas0.TabStop = False
        '
        'ma2
        '
        Me.ma2.Image = My.Resources.Resources.kasiwagi
        Me.ma2.Location = New System.Drawing.Point(279, -38)
        Me.ma2.Name = "ma2"
        Me.ma2.Size = New System.Drawing.Size(120, 110)
        Me.ma2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ma2.TabIndex = 4
        Me.ma2.TabStop = False
        '
        'ma4
        '
        Me.ma4.Image = My.Resources.Resources.atsuko
        Me.ma4.Location = New System.Drawing.Point(279, -249)
        Me.ma4.Name = "ma4"
        Me.ma4.Size = New System.Drawing.Size(120, 110)
        Me.ma4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ma4.TabIndex = 3
        Me.ma4.TabStop = False
        '
        'ma3
        '
        Me.ma3.Image = My.Resources.Resources.kojima
        Me.ma3.Location = New System.Drawing.Point(279, -142)
        Me.ma3.Name = "ma3"
        Me.ma3.Size = New System.Drawing.Size(120, 110)
        Me.ma3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ma3.TabIndex = 2
        Me.ma3.TabStop = False
        '
        'ma1
        '
        Me.ma1.Image = My.Resources.Resources.watanabe
        Me.ma1.Location = New System.Drawing.Point(279, 66)
        Me.ma1.Name = "ma1"
        Me.ma1.Size = New System.Drawing.Size(120, 110)
        Me.ma1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ma1.TabIndex = 1
        Me.ma1.TabStop = False
        '
        'ma0
        '
        Me.ma0.Image = My.Resources.Resources.osima
        Me.ma0.Location = New System.Drawing.Point(279, 171)
        Me.ma0.Name = "ma0"
        Me.ma0.Size = New System.Drawing.Size(120, 110)
        Me.ma0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ma0.TabIndex = 0
        Me.ma0.TabStop = False
        '
        'waku0
        '
        Me.waku0.Location = New System.Drawing.Point(287, 171)
        Me.waku0.Name = "waku0"
        Me.waku0.Size = New System.Drawing.Size(105, 110)
        Me.waku0.TabIndex = 5
        Me.waku0.TabStop = False
        '
        'akbCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(678, 514)
        Me.Controls.Add(Me.hika11)
        Me.Controls.Add(Me.hika10)
        Me.Controls.Add(Me.hika9)
        Me.Controls.Add(Me.hika8)
        Me.Controls.Add(Me.hika7)
        Me.Controls.Add(Me.hika6)
        Me.Controls.Add(Me.hika5)
        Me.Controls.Add(Me.hika4)
        Me.Controls.Add(Me.hika3)
        Me.Controls.Add(Me.hika2)
        Me.Controls.Add(Me.hika1)
        Me.Controls.Add(Me.hika0)
        Me.Controls.Add(Me.kotoba3)
        Me.Controls.Add(Me.kotoba1)
        Me.Controls.Add(Me.kotoba0)
        Me.Controls.Add(Me.kotoba2)
        Me.Controls.Add(Me.mas1)
        Me.Controls.Add(Me.mas0)
        Me.Controls.Add(Me.kari)
        Me.Controls.Add(Me.ma2)
        Me.Controls.Add(Me.ma4)
        Me.Controls.Add(Me.ma3)
        Me.Controls.Add(Me.ma1)
        Me.Controls.Add(Me.ma0)
        Me.Controls.Add(Me.waku0)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "akbCalendar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "akbCalendar"
        CType(Me.mas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mas0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ma2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ma4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ma3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ma1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ma0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.waku0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ma0 As System.Windows.Forms.PictureBox
    Friend WithEvents ma1 As System.Windows.Forms.PictureBox
    Friend WithEvents ma3 As System.Windows.Forms.PictureBox
    Friend WithEvents ma4 As System.Windows.Forms.PictureBox
    Friend WithEvents ma2 As System.Windows.Forms.PictureBox
    Friend WithEvents waku0 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents kari As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents mas0 As System.Windows.Forms.PictureBox
    Friend WithEvents mas1 As System.Windows.Forms.PictureBox
    Friend WithEvents kotoba2 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents kotoba0 As System.Windows.Forms.Label
    Friend WithEvents kotoba1 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents kotoba3 As System.Windows.Forms.Label
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents hika0 As System.Windows.Forms.Label
    Friend WithEvents hika1 As System.Windows.Forms.Label
    Friend WithEvents hika3 As System.Windows.Forms.Label
    Friend WithEvents hika2 As System.Windows.Forms.Label
    Friend WithEvents hika5 As System.Windows.Forms.Label
    Friend WithEvents hika4 As System.Windows.Forms.Label
    Friend WithEvents hika7 As System.Windows.Forms.Label
    Friend WithEvents hika6 As System.Windows.Forms.Label
    Friend WithEvents hika9 As System.Windows.Forms.Label
    Friend WithEvents hika8 As System.Windows.Forms.Label
    Friend WithEvents hika11 As System.Windows.Forms.Label
    Friend WithEvents hika10 As System.Windows.Forms.Label

End Class
