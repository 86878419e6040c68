<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.wheight = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.period = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.shoal1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.depthC1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.particle = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.criticalH1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.criticalH2 = New System.Windows.Forms.TextBox()
        Me.depthC2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.shoal2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.criticalH3 = New System.Windows.Forms.TextBox()
        Me.depthC3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.shoal3 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.criticalH4 = New System.Windows.Forms.TextBox()
        Me.depthC4 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.shoal4 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(60, -1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(356, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "臨界移動水深    王大明    2022/05/31  2026/01/03"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(59, 34)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "波浪條件"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 87)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "入射波高(m)="
        '
        'wheight
        '
        Me.wheight.BackColor = System.Drawing.SystemColors.Info
        Me.wheight.Location = New System.Drawing.Point(91, 85)
        Me.wheight.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.wheight.Name = "wheight"
        Me.wheight.Size = New System.Drawing.Size(36, 23)
        Me.wheight.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 121)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "入射週期(秒)="
        '
        'period
        '
        Me.period.BackColor = System.Drawing.SystemColors.Info
        Me.period.Location = New System.Drawing.Point(91, 117)
        Me.period.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.period.Name = "period"
        Me.period.Size = New System.Drawing.Size(36, 23)
        Me.period.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(184, 149)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 15)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "淺化係數="
        '
        'shoal1
        '
        Me.shoal1.BackColor = System.Drawing.SystemColors.Window
        Me.shoal1.Location = New System.Drawing.Point(248, 144)
        Me.shoal1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.shoal1.Name = "shoal1"
        Me.shoal1.Size = New System.Drawing.Size(50, 23)
        Me.shoal1.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(143, 85)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 15)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "臨界移動水深(m)="
        '
        'depthC1
        '
        Me.depthC1.Location = New System.Drawing.Point(248, 82)
        Me.depthC1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.depthC1.Name = "depthC1"
        Me.depthC1.Size = New System.Drawing.Size(50, 23)
        Me.depthC1.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 153)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 15)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "粒徑(mm)dp="
        '
        'particle
        '
        Me.particle.BackColor = System.Drawing.SystemColors.Info
        Me.particle.Location = New System.Drawing.Point(91, 151)
        Me.particle.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.particle.Name = "particle"
        Me.particle.Size = New System.Drawing.Size(36, 23)
        Me.particle.TabIndex = 18
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Location = New System.Drawing.Point(39, 203)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 22)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "確    定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Location = New System.Drawing.Point(39, 245)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 22)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'criticalH1
        '
        Me.criticalH1.Location = New System.Drawing.Point(248, 113)
        Me.criticalH1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.criticalH1.Name = "criticalH1"
        Me.criticalH1.Size = New System.Drawing.Size(50, 23)
        Me.criticalH1.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(256, 36)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "計算結果"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(143, 117)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 15)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "臨界移動波高(m)="
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(184, 185)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 15)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "表層移動臨界" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(184, 57)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 15)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "初期移動臨界" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(336, 55)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 15)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "全面移動臨界"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(336, 185)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 15)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "完全移動臨界"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(309, 113)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(107, 15)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "臨界移動波高(m)="
        '
        'criticalH2
        '
        Me.criticalH2.Location = New System.Drawing.Point(415, 110)
        Me.criticalH2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.criticalH2.Name = "criticalH2"
        Me.criticalH2.Size = New System.Drawing.Size(50, 23)
        Me.criticalH2.TabIndex = 40
        '
        'depthC2
        '
        Me.depthC2.Location = New System.Drawing.Point(415, 78)
        Me.depthC2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.depthC2.Name = "depthC2"
        Me.depthC2.Size = New System.Drawing.Size(50, 23)
        Me.depthC2.TabIndex = 39
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(309, 82)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 15)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "臨界移動水深(m)="
        '
        'shoal2
        '
        Me.shoal2.BackColor = System.Drawing.SystemColors.Window
        Me.shoal2.Location = New System.Drawing.Point(415, 141)
        Me.shoal2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.shoal2.Name = "shoal2"
        Me.shoal2.Size = New System.Drawing.Size(50, 23)
        Me.shoal2.TabIndex = 37
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(351, 145)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 15)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "淺化係數="
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(143, 241)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(107, 15)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "臨界移動波高(m)="
        '
        'criticalH3
        '
        Me.criticalH3.Location = New System.Drawing.Point(248, 238)
        Me.criticalH3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.criticalH3.Name = "criticalH3"
        Me.criticalH3.Size = New System.Drawing.Size(50, 23)
        Me.criticalH3.TabIndex = 46
        '
        'depthC3
        '
        Me.depthC3.Location = New System.Drawing.Point(248, 206)
        Me.depthC3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.depthC3.Name = "depthC3"
        Me.depthC3.Size = New System.Drawing.Size(50, 23)
        Me.depthC3.TabIndex = 45
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(143, 209)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 15)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "臨界移動水深(m)="
        '
        'shoal3
        '
        Me.shoal3.BackColor = System.Drawing.SystemColors.Window
        Me.shoal3.Location = New System.Drawing.Point(248, 269)
        Me.shoal3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.shoal3.Name = "shoal3"
        Me.shoal3.Size = New System.Drawing.Size(50, 23)
        Me.shoal3.TabIndex = 43
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(184, 273)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 15)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "淺化係數="
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(309, 240)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(107, 15)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "臨界移動波高(m)="
        '
        'criticalH4
        '
        Me.criticalH4.Location = New System.Drawing.Point(415, 237)
        Me.criticalH4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.criticalH4.Name = "criticalH4"
        Me.criticalH4.Size = New System.Drawing.Size(50, 23)
        Me.criticalH4.TabIndex = 52
        '
        'depthC4
        '
        Me.depthC4.Location = New System.Drawing.Point(415, 205)
        Me.depthC4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.depthC4.Name = "depthC4"
        Me.depthC4.Size = New System.Drawing.Size(50, 23)
        Me.depthC4.TabIndex = 51
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(309, 208)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 15)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "臨界移動水深(m)="
        '
        'shoal4
        '
        Me.shoal4.BackColor = System.Drawing.SystemColors.Window
        Me.shoal4.Location = New System.Drawing.Point(415, 267)
        Me.shoal4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.shoal4.Name = "shoal4"
        Me.shoal4.Size = New System.Drawing.Size(50, 23)
        Me.shoal4.TabIndex = 49
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(351, 272)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 15)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "淺化係數="
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 348)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.criticalH4)
        Me.Controls.Add(Me.depthC4)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.shoal4)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.criticalH3)
        Me.Controls.Add(Me.depthC3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.shoal3)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.criticalH2)
        Me.Controls.Add(Me.depthC2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.shoal2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.criticalH1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.particle)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.depthC1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.shoal1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.period)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.wheight)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents wheight As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents period As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents shoal1 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents depthC1 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents particle As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents criticalH1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents criticalH2 As TextBox
    Friend WithEvents depthC2 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents shoal2 As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents criticalH3 As TextBox
    Friend WithEvents depthC3 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents shoal3 As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents criticalH4 As TextBox
    Friend WithEvents depthC4 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents shoal4 As TextBox
    Friend WithEvents Label23 As Label
End Class
