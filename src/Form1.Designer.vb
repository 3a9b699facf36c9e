<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WaveHeight = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SpecW = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Slope = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Stable = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Weight = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(61, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "消波塊必要質量    王小明  2022/06/07  2026/01/03更新"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(99, 31)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "輸入條件"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(243, 31)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "計算結果"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 65)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "外海波高(m)H13="
        '
        'WaveHeight
        '
        Me.WaveHeight.BackColor = System.Drawing.SystemColors.Info
        Me.WaveHeight.Location = New System.Drawing.Point(140, 65)
        Me.WaveHeight.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.WaveHeight.Name = "WaveHeight"
        Me.WaveHeight.Size = New System.Drawing.Size(53, 23)
        Me.WaveHeight.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 96)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 30)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "消波塊單位體積重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 (kNm^3)="
        '
        'SpecW
        '
        Me.SpecW.BackColor = System.Drawing.SystemColors.Info
        Me.SpecW.Location = New System.Drawing.Point(139, 106)
        Me.SpecW.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.SpecW.Name = "SpecW"
        Me.SpecW.Size = New System.Drawing.Size(53, 23)
        Me.SpecW.TabIndex = 8
        Me.SpecW.Text = "24"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 140)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 15)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "坡面坡度alfa(tan)="
        '
        'Slope
        '
        Me.Slope.BackColor = System.Drawing.SystemColors.Info
        Me.Slope.Location = New System.Drawing.Point(139, 136)
        Me.Slope.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Slope.Name = "Slope"
        Me.Slope.Size = New System.Drawing.Size(53, 23)
        Me.Slope.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(28, 174)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 15)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "消波塊穩定係數KD="
        '
        'Stable
        '
        Me.Stable.BackColor = System.Drawing.SystemColors.Info
        Me.Stable.Location = New System.Drawing.Point(141, 172)
        Me.Stable.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Stable.Name = "Stable"
        Me.Stable.Size = New System.Drawing.Size(52, 23)
        Me.Stable.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(204, 67)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 15)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "消波塊必要質量(kN)="
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(38, 205)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(286, 15)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "穩定係數 : 拋石介於2.8～4.3,異形塊介於6.6～13.6。"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Location = New System.Drawing.Point(230, 140)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 22)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Weight
        '
        Me.Weight.Location = New System.Drawing.Point(326, 67)
        Me.Weight.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Weight.Name = "Weight"
        Me.Weight.Size = New System.Drawing.Size(61, 23)
        Me.Weight.TabIndex = 22
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Location = New System.Drawing.Point(228, 106)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 22)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "確    定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 277)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Weight)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Stable)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Slope)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.SpecW)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.WaveHeight)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents WaveHeight As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents SpecW As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Slope As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Stable As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Weight As TextBox
    Friend WithEvents Button1 As Button
End Class
