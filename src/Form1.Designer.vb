<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(5, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "DJI GO v2.0.2"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(7, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(147, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "DJI GO v2.4.1"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 79)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(147, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "DJI GO v2.4.2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 108)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(147, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "DJI GO v2.4.3"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(7, 137)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(146, 23)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "DJI GO v2.7.0"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 166)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(146, 23)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "DJI GO v2.7.1"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 195)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(146, 23)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "DJI GO v2.7.2"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(7, 224)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(145, 23)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "DJI GO v2.8.0"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 253)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(145, 23)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "DJI GO v2.8.1"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(6, 282)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(145, 23)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "DJI GO v2.8.2"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(7, 309)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(145, 23)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "DJI GO v2.8.3"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(6, 18)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(145, 23)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "DJI GO v2.8.4"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(6, 47)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(145, 23)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "DJI GO v2.9.0"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(8, 77)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(145, 23)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "DJI GO v2.9.1"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(6, 106)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(145, 23)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "DJI GO v3.0.0"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(6, 135)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(145, 23)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "DJI GO v3.0.1"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(7, 164)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(145, 23)
        Me.Button17.TabIndex = 17
        Me.Button17.Text = "DJI GO v3.1.0"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(6, 193)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(145, 23)
        Me.Button18.TabIndex = 18
        Me.Button18.Text = "DJI GO v3.1.1"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(8, 222)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(146, 23)
        Me.Button19.TabIndex = 19
        Me.Button19.Text = "DJI GO v3.1.2"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(6, 251)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(145, 23)
        Me.Button20.TabIndex = 20
        Me.Button20.Text = "DJI GO v3.1.3"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(5, 280)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(146, 23)
        Me.Button21.TabIndex = 21
        Me.Button21.Text = "DJI GO v3.1.4"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(6, 309)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(146, 23)
        Me.Button22.TabIndex = 22
        Me.Button22.Text = "DJI GO v3.1.5"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(6, 21)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(145, 23)
        Me.Button23.TabIndex = 23
        Me.Button23.Text = "DJI GO v3.1.6"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(7, 50)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(144, 23)
        Me.Button24.TabIndex = 24
        Me.Button24.Text = "DJI GO v3.1.7"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(7, 79)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(144, 23)
        Me.Button25.TabIndex = 25
        Me.Button25.Text = "DJI GO v3.1.8"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(7, 108)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(144, 23)
        Me.Button26.TabIndex = 26
        Me.Button26.Text = "DJI GO v3.1.10"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(7, 137)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(144, 23)
        Me.Button27.TabIndex = 27
        Me.Button27.Text = "DJI GO v3.1.11"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(7, 166)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(144, 23)
        Me.Button28.TabIndex = 28
        Me.Button28.Text = "DJI GO v3.1.18"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(7, 195)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(144, 23)
        Me.Button29.TabIndex = 29
        Me.Button29.Text = "DJI GO v3.1.22"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(7, 224)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(144, 23)
        Me.Button30.TabIndex = 30
        Me.Button30.Text = "DJI GO v3.1.23"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(7, 253)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(144, 23)
        Me.Button31.TabIndex = 31
        Me.Button31.Text = "DJI GO v3.1.26"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(7, 282)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(144, 23)
        Me.Button32.TabIndex = 32
        Me.Button32.Text = "DJI GO v3.1.28"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(7, 311)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(144, 23)
        Me.Button33.TabIndex = 33
        Me.Button33.Text = "DJI GO v3.1.30"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(6, 21)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(144, 23)
        Me.Button34.TabIndex = 34
        Me.Button34.Text = "DJI GO v3.1.34"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(6, 47)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(144, 23)
        Me.Button35.TabIndex = 35
        Me.Button35.Text = "DJI GO v3.1.38"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(6, 76)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(144, 23)
        Me.Button36.TabIndex = 36
        Me.Button36.Text = "DJI GO v3.1.42"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(6, 105)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(144, 23)
        Me.Button37.TabIndex = 37
        Me.Button37.Text = "DJI GO v3.1.43"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(6, 134)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(144, 23)
        Me.Button38.TabIndex = 38
        Me.Button38.Text = "DJI GO v3.1.46"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(6, 163)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(144, 23)
        Me.Button39.TabIndex = 39
        Me.Button39.Text = "DJI GO v3.1.50"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(6, 192)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(144, 23)
        Me.Button40.TabIndex = 40
        Me.Button40.Text = "DJI GO v3.1.52"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(6, 224)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(144, 23)
        Me.Button41.TabIndex = 41
        Me.Button41.Text = "DJI GO v3.1.58"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(6, 253)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(144, 23)
        Me.Button42.TabIndex = 42
        Me.Button42.Text = "DJI GO v3.1.59"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(6, 280)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(144, 23)
        Me.Button43.TabIndex = 43
        Me.Button43.Text = "DJI GO v3.1.60"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(6, 309)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(144, 23)
        Me.Button44.TabIndex = 44
        Me.Button44.Text = "DJI GO v3.1.61"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 356)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button13)
        Me.GroupBox2.Controls.Add(Me.Button14)
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button16)
        Me.GroupBox2.Controls.Add(Me.Button17)
        Me.GroupBox2.Controls.Add(Me.Button18)
        Me.GroupBox2.Controls.Add(Me.Button19)
        Me.GroupBox2.Controls.Add(Me.Button20)
        Me.GroupBox2.Controls.Add(Me.Button21)
        Me.GroupBox2.Controls.Add(Me.Button22)
        Me.GroupBox2.Location = New System.Drawing.Point(190, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(166, 356)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button23)
        Me.GroupBox3.Controls.Add(Me.Button24)
        Me.GroupBox3.Controls.Add(Me.Button25)
        Me.GroupBox3.Controls.Add(Me.Button26)
        Me.GroupBox3.Controls.Add(Me.Button27)
        Me.GroupBox3.Controls.Add(Me.Button28)
        Me.GroupBox3.Controls.Add(Me.Button29)
        Me.GroupBox3.Controls.Add(Me.Button30)
        Me.GroupBox3.Controls.Add(Me.Button31)
        Me.GroupBox3.Controls.Add(Me.Button32)
        Me.GroupBox3.Controls.Add(Me.Button33)
        Me.GroupBox3.Location = New System.Drawing.Point(356, 79)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(165, 358)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button34)
        Me.GroupBox4.Controls.Add(Me.Button35)
        Me.GroupBox4.Controls.Add(Me.Button36)
        Me.GroupBox4.Controls.Add(Me.Button37)
        Me.GroupBox4.Controls.Add(Me.Button44)
        Me.GroupBox4.Controls.Add(Me.Button38)
        Me.GroupBox4.Controls.Add(Me.Button43)
        Me.GroupBox4.Controls.Add(Me.Button39)
        Me.GroupBox4.Controls.Add(Me.Button42)
        Me.GroupBox4.Controls.Add(Me.Button40)
        Me.GroupBox4.Controls.Add(Me.Button41)
        Me.GroupBox4.Location = New System.Drawing.Point(527, 81)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 348)
        Me.GroupBox4.TabIndex = 48
        Me.GroupBox4.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(685, 69)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "DJI GO APP APK FILES"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(464, 451)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(176, 50)
        Me.LinkLabel1.TabIndex = 51
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "If you like what I do" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buy me a coffee"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 444)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(406, 60)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "All files are taken from APKMirror website and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "compiled for easy use, all file" & _
    "s are property of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DJI." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 538)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(763, 585)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(763, 585)
        Me.Name = "Form1"
        Me.Text = "DJI GO APK for drones before P4 V3"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Button43 As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label2 As Label
End Class
