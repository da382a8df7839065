<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlphaKeypad
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button1.Location = New System.Drawing.Point(4, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "A"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button2.Location = New System.Drawing.Point(48, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.TabStop = False
        Me.Button2.Text = "B"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button3.Location = New System.Drawing.Point(92, 54)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 40)
        Me.Button3.TabIndex = 2
        Me.Button3.TabStop = False
        Me.Button3.Text = "C"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button4.Location = New System.Drawing.Point(136, 54)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 40)
        Me.Button4.TabIndex = 3
        Me.Button4.TabStop = False
        Me.Button4.Text = "D"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button5.Location = New System.Drawing.Point(180, 54)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 40)
        Me.Button5.TabIndex = 4
        Me.Button5.TabStop = False
        Me.Button5.Text = "E"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button6.Location = New System.Drawing.Point(224, 54)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 40)
        Me.Button6.TabIndex = 9
        Me.Button6.TabStop = False
        Me.Button6.Text = "F"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button7.Location = New System.Drawing.Point(4, 100)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 40)
        Me.Button7.TabIndex = 8
        Me.Button7.TabStop = False
        Me.Button7.Text = "G"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button8.Location = New System.Drawing.Point(48, 100)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 40)
        Me.Button8.TabIndex = 7
        Me.Button8.TabStop = False
        Me.Button8.Text = "H"
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button9.Location = New System.Drawing.Point(92, 100)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 40)
        Me.Button9.TabIndex = 6
        Me.Button9.TabStop = False
        Me.Button9.Text = "I"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button10.Location = New System.Drawing.Point(136, 100)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 40)
        Me.Button10.TabIndex = 5
        Me.Button10.TabStop = False
        Me.Button10.Text = "J"
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button11.Location = New System.Drawing.Point(180, 100)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 40)
        Me.Button11.TabIndex = 14
        Me.Button11.TabStop = False
        Me.Button11.Text = "K"
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button12.Location = New System.Drawing.Point(224, 100)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 40)
        Me.Button12.TabIndex = 13
        Me.Button12.TabStop = False
        Me.Button12.Text = "L"
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button13.Location = New System.Drawing.Point(4, 146)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 40)
        Me.Button13.TabIndex = 12
        Me.Button13.TabStop = False
        Me.Button13.Text = "M"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button14.Location = New System.Drawing.Point(48, 146)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 40)
        Me.Button14.TabIndex = 11
        Me.Button14.TabStop = False
        Me.Button14.Text = "N"
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button15.Location = New System.Drawing.Point(92, 146)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(40, 40)
        Me.Button15.TabIndex = 10
        Me.Button15.TabStop = False
        Me.Button15.Text = "O"
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button16.Location = New System.Drawing.Point(136, 146)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 40)
        Me.Button16.TabIndex = 19
        Me.Button16.TabStop = False
        Me.Button16.Text = "P"
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button17.Location = New System.Drawing.Point(180, 146)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(40, 40)
        Me.Button17.TabIndex = 18
        Me.Button17.TabStop = False
        Me.Button17.Text = "Q"
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button18.Location = New System.Drawing.Point(224, 146)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 40)
        Me.Button18.TabIndex = 17
        Me.Button18.TabStop = False
        Me.Button18.Text = "R"
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button19.Location = New System.Drawing.Point(4, 192)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 40)
        Me.Button19.TabIndex = 16
        Me.Button19.TabStop = False
        Me.Button19.Text = "S"
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button20.Location = New System.Drawing.Point(48, 192)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(40, 40)
        Me.Button20.TabIndex = 15
        Me.Button20.TabStop = False
        Me.Button20.Text = "T"
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button21.Location = New System.Drawing.Point(92, 192)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(40, 40)
        Me.Button21.TabIndex = 24
        Me.Button21.TabStop = False
        Me.Button21.Text = "U"
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button22.Location = New System.Drawing.Point(136, 192)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(40, 40)
        Me.Button22.TabIndex = 23
        Me.Button22.TabStop = False
        Me.Button22.Text = "V"
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button23.Location = New System.Drawing.Point(180, 192)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(40, 40)
        Me.Button23.TabIndex = 22
        Me.Button23.TabStop = False
        Me.Button23.Text = "W"
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button24.Location = New System.Drawing.Point(224, 192)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(40, 40)
        Me.Button24.TabIndex = 21
        Me.Button24.TabStop = False
        Me.Button24.Text = "X"
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button25.Location = New System.Drawing.Point(4, 238)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(40, 40)
        Me.Button25.TabIndex = 20
        Me.Button25.TabStop = False
        Me.Button25.Text = "Y"
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button26.Location = New System.Drawing.Point(48, 238)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(40, 40)
        Me.Button26.TabIndex = 29
        Me.Button26.TabStop = False
        Me.Button26.Text = "Z"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox1.Location = New System.Drawing.Point(4, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(260, 29)
        Me.TextBox1.TabIndex = 40
        Me.TextBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(18, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 17)
        Me.Label1.Text = "Label1"
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button27.Location = New System.Drawing.Point(92, 238)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(40, 40)
        Me.Button27.TabIndex = 42
        Me.Button27.TabStop = False
        Me.Button27.Text = "1"
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button28.Location = New System.Drawing.Point(136, 238)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(40, 40)
        Me.Button28.TabIndex = 43
        Me.Button28.TabStop = False
        Me.Button28.Text = "2"
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button29.Location = New System.Drawing.Point(180, 238)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(40, 40)
        Me.Button29.TabIndex = 44
        Me.Button29.TabStop = False
        Me.Button29.Text = "3"
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button30.Location = New System.Drawing.Point(224, 238)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(40, 40)
        Me.Button30.TabIndex = 45
        Me.Button30.TabStop = False
        Me.Button30.Text = "4"
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button31.Location = New System.Drawing.Point(4, 284)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(40, 40)
        Me.Button31.TabIndex = 46
        Me.Button31.TabStop = False
        Me.Button31.Text = "5"
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button32.Location = New System.Drawing.Point(48, 284)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(40, 40)
        Me.Button32.TabIndex = 48
        Me.Button32.TabStop = False
        Me.Button32.Text = "6"
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button33.Location = New System.Drawing.Point(92, 284)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(40, 40)
        Me.Button33.TabIndex = 50
        Me.Button33.TabStop = False
        Me.Button33.Text = "7"
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button34.Location = New System.Drawing.Point(136, 284)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(40, 40)
        Me.Button34.TabIndex = 52
        Me.Button34.TabStop = False
        Me.Button34.Text = "8"
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button35.Location = New System.Drawing.Point(180, 284)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(40, 40)
        Me.Button35.TabIndex = 53
        Me.Button35.TabStop = False
        Me.Button35.Text = "9"
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button36.Location = New System.Drawing.Point(224, 284)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(40, 40)
        Me.Button36.TabIndex = 54
        Me.Button36.TabStop = False
        Me.Button36.Text = "0"
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular)
        Me.Button37.Location = New System.Drawing.Point(4, 330)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(128, 40)
        Me.Button37.TabIndex = 55
        Me.Button37.TabStop = False
        Me.Button37.Text = "Space"
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular)
        Me.Button38.Location = New System.Drawing.Point(136, 330)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(128, 40)
        Me.Button38.TabIndex = 56
        Me.Button38.TabStop = False
        Me.Button38.Text = "Backspace"
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular)
        Me.Button39.Location = New System.Drawing.Point(180, 376)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(84, 40)
        Me.Button39.TabIndex = 57
        Me.Button39.TabStop = False
        Me.Button39.Text = "Enter"
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular)
        Me.Button40.Location = New System.Drawing.Point(4, 376)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(84, 40)
        Me.Button40.TabIndex = 58
        Me.Button40.TabStop = False
        Me.Button40.Text = "shift"
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular)
        Me.Button41.Location = New System.Drawing.Point(92, 376)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(84, 40)
        Me.Button41.TabIndex = 59
        Me.Button41.TabStop = False
        Me.Button41.Text = "Extra"
        '
        'Button42
        '
        Me.Button42.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular)
        Me.Button42.Location = New System.Drawing.Point(104, 425)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(160, 27)
        Me.Button42.TabIndex = 60
        Me.Button42.TabStop = False
        Me.Button42.Text = "Cancel"
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular)
        Me.Button43.Location = New System.Drawing.Point(4, 425)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(80, 27)
        Me.Button43.TabIndex = 62
        Me.Button43.TabStop = False
        Me.Button43.Text = "Qwerty"
        '
        'AlphaKeypad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(270, 455)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "AlphaKeypad"
        Me.Text = "Keypad"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
End Class
