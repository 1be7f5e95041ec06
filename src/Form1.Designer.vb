<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Hex0 = New System.Windows.Forms.TextBox
        Me.Dec0 = New System.Windows.Forms.TextBox
        Me.Comp1 = New System.Windows.Forms.Label
        Me.Comp2 = New System.Windows.Forms.Label
        Me.Hex1 = New System.Windows.Forms.Label
        Me.Hex2 = New System.Windows.Forms.Label
        Me.Dec1 = New System.Windows.Forms.Label
        Me.Dec2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Comp0 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 43)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ビット数"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(100, 18)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "16"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(65, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "8"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(30, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "4"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(173, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "2進数       16進数       10進数"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "もとの数"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "１の補数"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "2の補数"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(136, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 12)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "１と0を反転する"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(137, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 12)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "１を足す"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(108, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 19)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "↓"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(108, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 19)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "↓"
        '
        'Hex0
        '
        Me.Hex0.BackColor = System.Drawing.Color.Cyan
        Me.Hex0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Hex0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Hex0.Location = New System.Drawing.Point(263, 9)
        Me.Hex0.Name = "Hex0"
        Me.Hex0.Size = New System.Drawing.Size(79, 22)
        Me.Hex0.TabIndex = 12
        Me.Hex0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Dec0
        '
        Me.Dec0.BackColor = System.Drawing.Color.Lime
        Me.Dec0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Dec0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Dec0.Location = New System.Drawing.Point(380, 9)
        Me.Dec0.Name = "Dec0"
        Me.Dec0.Size = New System.Drawing.Size(79, 22)
        Me.Dec0.TabIndex = 15
        Me.Dec0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Comp1
        '
        Me.Comp1.BackColor = System.Drawing.Color.White
        Me.Comp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Comp1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Comp1.Location = New System.Drawing.Point(51, 9)
        Me.Comp1.Name = "Comp1"
        Me.Comp1.Size = New System.Drawing.Size(177, 22)
        Me.Comp1.TabIndex = 16
        Me.Comp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Comp2
        '
        Me.Comp2.BackColor = System.Drawing.Color.White
        Me.Comp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Comp2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Comp2.Location = New System.Drawing.Point(51, 8)
        Me.Comp2.Name = "Comp2"
        Me.Comp2.Size = New System.Drawing.Size(177, 22)
        Me.Comp2.TabIndex = 17
        Me.Comp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Hex1
        '
        Me.Hex1.BackColor = System.Drawing.Color.White
        Me.Hex1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Hex1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Hex1.Location = New System.Drawing.Point(265, 9)
        Me.Hex1.Name = "Hex1"
        Me.Hex1.Size = New System.Drawing.Size(79, 22)
        Me.Hex1.TabIndex = 18
        Me.Hex1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Hex2
        '
        Me.Hex2.BackColor = System.Drawing.Color.White
        Me.Hex2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Hex2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Hex2.Location = New System.Drawing.Point(265, 8)
        Me.Hex2.Name = "Hex2"
        Me.Hex2.Size = New System.Drawing.Size(79, 22)
        Me.Hex2.TabIndex = 19
        Me.Hex2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dec1
        '
        Me.Dec1.BackColor = System.Drawing.Color.White
        Me.Dec1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dec1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Dec1.Location = New System.Drawing.Point(382, 9)
        Me.Dec1.Name = "Dec1"
        Me.Dec1.Size = New System.Drawing.Size(79, 22)
        Me.Dec1.TabIndex = 20
        Me.Dec1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dec2
        '
        Me.Dec2.BackColor = System.Drawing.Color.White
        Me.Dec2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Dec2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Dec2.Location = New System.Drawing.Point(382, 8)
        Me.Dec2.Name = "Dec2"
        Me.Dec2.Size = New System.Drawing.Size(79, 22)
        Me.Dec2.TabIndex = 21
        Me.Dec2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(389, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 25)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "←変換"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Cyan
        Me.Button2.Location = New System.Drawing.Point(272, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 25)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "変換→"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Comp0
        '
        Me.Comp0.BackColor = System.Drawing.Color.White
        Me.Comp0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Comp0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Comp0.Location = New System.Drawing.Point(49, 9)
        Me.Comp0.Name = "Comp0"
        Me.Comp0.Size = New System.Drawing.Size(177, 22)
        Me.Comp0.TabIndex = 24
        Me.Comp0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Comp0)
        Me.Panel1.Controls.Add(Me.Dec0)
        Me.Panel1.Controls.Add(Me.Hex0)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(9, 85)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(467, 40)
        Me.Panel1.TabIndex = 25
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Dec1)
        Me.Panel2.Controls.Add(Me.Hex1)
        Me.Panel2.Controls.Add(Me.Comp1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(7, 146)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(468, 41)
        Me.Panel2.TabIndex = 26
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Dec2)
        Me.Panel3.Controls.Add(Me.Hex2)
        Me.Panel3.Controls.Add(Me.Comp2)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(7, 209)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(468, 39)
        Me.Panel3.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(55, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(372, 15)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "16進数か10進数を入力し，変換ボタンを押してください"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 262)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "2の補数を学ぼう      A.Renrovel"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Hex0 As System.Windows.Forms.TextBox
    Friend WithEvents Dec0 As System.Windows.Forms.TextBox
    Friend WithEvents Comp1 As System.Windows.Forms.Label
    Friend WithEvents Comp2 As System.Windows.Forms.Label
    Friend WithEvents Hex1 As System.Windows.Forms.Label
    Friend WithEvents Hex2 As System.Windows.Forms.Label
    Friend WithEvents Dec1 As System.Windows.Forms.Label
    Friend WithEvents Dec2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Comp0 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
