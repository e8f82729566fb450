<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New Label()
        Me.PictureBox3 = New PictureBox()
        Me.Label4 = New Label()
        Me.Label5 = New Label()
        Me.depth = New TextBox()
        Me.Label6 = New Label()
        Me.wheight = New TextBox()
        Me.Label7 = New Label()
        Me.period = New TextBox()
        Me.Label8 = New Label()
        Me.slope = New TextBox()
        Me.Label9 = New Label()
        Me.reflection = New TextBox()
        Me.Label10 = New Label()
        Me.material = New TextBox()
        Me.Button1 = New Button()
        Me.Button2 = New Button()
        Me.Label2 = New Label()
        Me.PictureBox2 = New PictureBox()
        Me.Label3 = New Label()
        Me.Label11 = New Label()
        CType(Me.PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        ' 
        ' Label1
        ' 
        Me.Label1.AutoSize = True
        Me.Label1.Font = New Font("Microsoft JhengHei UI", 11F, FontStyle.Bold)
        Me.Label1.Location = New Point(160, 6)
        Me.Label1.Margin = New Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New Size(247, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "坡面反射率    陳大文    2022/05/30"
        ' 
        ' PictureBox3
        ' 
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), Image)
        Me.PictureBox3.Location = New Point(306, 62)
        Me.PictureBox3.Margin = New Padding(2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Size(180, 70)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        ' 
        ' Label4
        ' 
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(101, 149)
        Me.Label4.Margin = New Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New Size(55, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "波浪條件"
        ' 
        ' Label5
        ' 
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(53, 171)
        Me.Label5.Margin = New Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New Size(83, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "外海水深(m)="
        ' 
        ' depth
        ' 
        Me.depth.BackColor = SystemColors.Info
        Me.depth.Location = New Point(133, 171)
        Me.depth.Margin = New Padding(2)
        Me.depth.Name = "depth"
        Me.depth.Size = New Size(37, 23)
        Me.depth.TabIndex = 8
        ' 
        ' Label6
        ' 
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(53, 202)
        Me.Label6.Margin = New Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New Size(83, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "入射波高(m)="
        ' 
        ' wheight
        ' 
        Me.wheight.BackColor = SystemColors.Info
        Me.wheight.Location = New Point(136, 201)
        Me.wheight.Margin = New Padding(2)
        Me.wheight.Name = "wheight"
        Me.wheight.Size = New Size(34, 23)
        Me.wheight.TabIndex = 10
        ' 
        ' Label7
        ' 
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(52, 237)
        Me.Label7.Margin = New Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New Size(84, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "入射週期(秒)="
        ' 
        ' period
        ' 
        Me.period.BackColor = SystemColors.Info
        Me.period.Location = New Point(136, 232)
        Me.period.Margin = New Padding(2)
        Me.period.Name = "period"
        Me.period.Size = New Size(34, 23)
        Me.period.TabIndex = 12
        ' 
        ' Label8
        ' 
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Point(41, 267)
        Me.Label8.Margin = New Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New Size(96, 15)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "坡面水平角(。)="
        ' 
        ' slope
        ' 
        Me.slope.BackColor = SystemColors.Info
        Me.slope.Location = New Point(136, 265)
        Me.slope.Margin = New Padding(2)
        Me.slope.Name = "slope"
        Me.slope.Size = New Size(34, 23)
        Me.slope.TabIndex = 14
        ' 
        ' Label9
        ' 
        Me.Label9.AutoSize = True
        Me.Label9.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Me.Label9.Location = New Point(216, 171)
        Me.Label9.Margin = New Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New Size(65, 15)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "反射率Kr="
        ' 
        ' reflection
        ' 
        Me.reflection.Location = New Point(283, 170)
        Me.reflection.Margin = New Padding(2)
        Me.reflection.Name = "reflection"
        Me.reflection.Size = New Size(51, 23)
        Me.reflection.TabIndex = 16
        ' 
        ' Label10
        ' 
        Me.Label10.AutoSize = True
        Me.Label10.Location = New Point(60, 295)
        Me.Label10.Margin = New Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New Size(64, 15)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "材質係數="
        ' 
        ' material
        ' 
        Me.material.BackColor = SystemColors.Info
        Me.material.Location = New Point(137, 293)
        Me.material.Margin = New Padding(2)
        Me.material.Name = "material"
        Me.material.Size = New Size(33, 23)
        Me.material.TabIndex = 18
        Me.material.Text = "0.31"
        ' 
        ' Button1
        ' 
        Me.Button1.BackColor = SystemColors.ActiveCaption
        Me.Button1.Location = New Point(375, 168)
        Me.Button1.Margin = New Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(72, 22)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "確    定"
        Me.Button1.UseVisualStyleBackColor = False
        ' 
        ' Button2
        ' 
        Me.Button2.BackColor = SystemColors.ActiveCaption
        Me.Button2.Location = New Point(375, 209)
        Me.Button2.Margin = New Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New Size(72, 22)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        ' 
        ' Label2
        ' 
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(184, 280)
        Me.Label2.Margin = New Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New Size(318, 30)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "材質係數ρr與斜面坡度無關,斜面為光滑不透水材質時為1.0," & vbCrLf & "粗糙不透水材質約為1~0.68間,拋石堤則約為0.31。"
        ' 
        ' PictureBox2
        ' 
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), Image)
        Me.PictureBox2.Location = New Point(47, 62)
        Me.PictureBox2.Margin = New Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Size(186, 70)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        ' 
        ' Label3
        ' 
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(94, 45)
        Me.Label3.Margin = New Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New Size(103, 15)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "完全反射臨界條件"
        ' 
        ' Label11
        ' 
        Me.Label11.AutoSize = True
        Me.Label11.Location = New Point(381, 45)
        Me.Label11.Margin = New Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New Size(43, 15)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "反射率"
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(587, 422)
        Controls.Add(Me.Label11)
        Controls.Add(Me.Label3)
        Controls.Add(Me.PictureBox2)
        Controls.Add(Me.Label2)
        Controls.Add(Me.Button2)
        Controls.Add(Me.Button1)
        Controls.Add(Me.material)
        Controls.Add(Me.Label10)
        Controls.Add(Me.reflection)
        Controls.Add(Me.Label9)
        Controls.Add(Me.slope)
        Controls.Add(Me.Label8)
        Controls.Add(Me.period)
        Controls.Add(Me.Label7)
        Controls.Add(Me.wheight)
        Controls.Add(Me.Label6)
        Controls.Add(Me.depth)
        Controls.Add(Me.Label5)
        Controls.Add(Me.Label4)
        Controls.Add(Me.PictureBox3)
        Controls.Add(Me.Label1)
        Margin = New Padding(2)
        Name = "Form1"
        Text = "Form1"
        CType(Me.PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents depth As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents wheight As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents period As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents slope As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents reflection As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents material As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label11 As Label

End Class
