<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameForm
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
        Me.Cell1 = New System.Windows.Forms.Label()
        Me.Cell2 = New System.Windows.Forms.Label()
        Me.Cell3 = New System.Windows.Forms.Label()
        Me.Cell4 = New System.Windows.Forms.Label()
        Me.Cell5 = New System.Windows.Forms.Label()
        Me.Cell6 = New System.Windows.Forms.Label()
        Me.Cell7 = New System.Windows.Forms.Label()
        Me.Cell8 = New System.Windows.Forms.Label()
        Me.Cell9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Cell1
        '
        Me.Cell1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell1.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell1.Location = New System.Drawing.Point(110, 101)
        Me.Cell1.Name = "Cell1"
        Me.Cell1.Size = New System.Drawing.Size(64, 65)
        Me.Cell1.TabIndex = 1
        '
        'Cell2
        '
        Me.Cell2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell2.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell2.Location = New System.Drawing.Point(202, 101)
        Me.Cell2.Name = "Cell2"
        Me.Cell2.Size = New System.Drawing.Size(64, 65)
        Me.Cell2.TabIndex = 2
        '
        'Cell3
        '
        Me.Cell3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell3.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell3.Location = New System.Drawing.Point(300, 101)
        Me.Cell3.Name = "Cell3"
        Me.Cell3.Size = New System.Drawing.Size(64, 65)
        Me.Cell3.TabIndex = 3
        '
        'Cell4
        '
        Me.Cell4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell4.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell4.Location = New System.Drawing.Point(110, 189)
        Me.Cell4.Name = "Cell4"
        Me.Cell4.Size = New System.Drawing.Size(64, 65)
        Me.Cell4.TabIndex = 4
        '
        'Cell5
        '
        Me.Cell5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell5.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell5.Location = New System.Drawing.Point(202, 189)
        Me.Cell5.Name = "Cell5"
        Me.Cell5.Size = New System.Drawing.Size(64, 65)
        Me.Cell5.TabIndex = 5
        '
        'Cell6
        '
        Me.Cell6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell6.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell6.Location = New System.Drawing.Point(300, 189)
        Me.Cell6.Name = "Cell6"
        Me.Cell6.Size = New System.Drawing.Size(64, 65)
        Me.Cell6.TabIndex = 6
        '
        'Cell7
        '
        Me.Cell7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell7.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell7.Location = New System.Drawing.Point(110, 281)
        Me.Cell7.Name = "Cell7"
        Me.Cell7.Size = New System.Drawing.Size(64, 65)
        Me.Cell7.TabIndex = 7
        '
        'Cell8
        '
        Me.Cell8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell8.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell8.Location = New System.Drawing.Point(202, 281)
        Me.Cell8.Name = "Cell8"
        Me.Cell8.Size = New System.Drawing.Size(64, 65)
        Me.Cell8.TabIndex = 8
        '
        'Cell9
        '
        Me.Cell9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cell9.Font = New System.Drawing.Font("新細明體", 48.0!)
        Me.Cell9.Location = New System.Drawing.Point(300, 281)
        Me.Cell9.Name = "Cell9"
        Me.Cell9.Size = New System.Drawing.Size(64, 65)
        Me.Cell9.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("華康超特楷體", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(104, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 32)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "訊息"
        Me.Label1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Button1.Location = New System.Drawing.Point(414, 303)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(159, 43)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "開始遊戲"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(391, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 12)
        Me.Label2.TabIndex = 12
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Font = New System.Drawing.Font("新細明體", 24.0!)
        Me.Button2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Button2.Location = New System.Drawing.Point(414, 390)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 51)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "回主畫面"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GameForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources._1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(599, 452)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cell9)
        Me.Controls.Add(Me.Cell8)
        Me.Controls.Add(Me.Cell7)
        Me.Controls.Add(Me.Cell6)
        Me.Controls.Add(Me.Cell5)
        Me.Controls.Add(Me.Cell4)
        Me.Controls.Add(Me.Cell3)
        Me.Controls.Add(Me.Cell2)
        Me.Controls.Add(Me.Cell1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GameForm"
        Me.Text = "遊戲"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cell1 As System.Windows.Forms.Label
    Friend WithEvents Cell2 As System.Windows.Forms.Label
    Friend WithEvents Cell3 As System.Windows.Forms.Label
    Friend WithEvents Cell4 As System.Windows.Forms.Label
    Friend WithEvents Cell5 As System.Windows.Forms.Label
    Friend WithEvents Cell6 As System.Windows.Forms.Label
    Friend WithEvents Cell7 As System.Windows.Forms.Label
    Friend WithEvents Cell8 As System.Windows.Forms.Label
    Friend WithEvents Cell9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
