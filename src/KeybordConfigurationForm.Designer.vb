Partial Class KeybordConfigurationForm
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents okbutt As System.Windows.Forms.Button
	Friend WithEvents applybutt As System.Windows.Forms.Button
	Public WithEvents moveforwardtxt As System.Windows.Forms.TextBox
	Public WithEvents moveforwardtxt_code As System.Windows.Forms.TextBox
	Public WithEvents movebackwardtxt As System.Windows.Forms.TextBox
	Public WithEvents movelefttxt As System.Windows.Forms.TextBox
	Public WithEvents moverighttxt As System.Windows.Forms.TextBox
	Public WithEvents jumptxt As System.Windows.Forms.TextBox
	Public WithEvents ducktxt As System.Windows.Forms.TextBox
	Public WithEvents firstfiretxt As System.Windows.Forms.TextBox
	Public WithEvents seconfiretxt As System.Windows.Forms.TextBox
	Public WithEvents movebackwardtxt_code As System.Windows.Forms.TextBox
	Public WithEvents movelefttxt_code As System.Windows.Forms.TextBox
	Public WithEvents moverighttxt_code As System.Windows.Forms.TextBox
	Public WithEvents seconfiretxt_code As System.Windows.Forms.TextBox
	Public WithEvents firstfiretxt_code As System.Windows.Forms.TextBox
	Public WithEvents ducktxt_code As System.Windows.Forms.TextBox
	Public WithEvents jumptxt_code As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents luckuptxt As System.Windows.Forms.TextBox
	Friend WithEvents luckuptxt_code As System.Windows.Forms.TextBox
	Friend WithEvents luckdowntxt_code As System.Windows.Forms.TextBox
	Friend WithEvents usetxt As System.Windows.Forms.TextBox
	Friend WithEvents usetxt_code As System.Windows.Forms.TextBox
	Friend WithEvents luckdowntxt As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(KeybordConfigurationForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.luckdowntxt = New System.Windows.Forms.TextBox
        Me.luckuptxt = New System.Windows.Forms.TextBox
        Me.moverighttxt = New System.Windows.Forms.TextBox
        Me.movelefttxt = New System.Windows.Forms.TextBox
        Me.movebackwardtxt = New System.Windows.Forms.TextBox
        Me.moveforwardtxt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.usetxt = New System.Windows.Forms.TextBox
        Me.seconfiretxt = New System.Windows.Forms.TextBox
        Me.firstfiretxt = New System.Windows.Forms.TextBox
        Me.ducktxt = New System.Windows.Forms.TextBox
        Me.jumptxt = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.applybutt = New System.Windows.Forms.Button
        Me.okbutt = New System.Windows.Forms.Button
        Me.moveforwardtxt_code = New System.Windows.Forms.TextBox
        Me.movebackwardtxt_code = New System.Windows.Forms.TextBox
        Me.movelefttxt_code = New System.Windows.Forms.TextBox
        Me.moverighttxt_code = New System.Windows.Forms.TextBox
        Me.seconfiretxt_code = New System.Windows.Forms.TextBox
        Me.firstfiretxt_code = New System.Windows.Forms.TextBox
        Me.ducktxt_code = New System.Windows.Forms.TextBox
        Me.jumptxt_code = New System.Windows.Forms.TextBox
        Me.luckuptxt_code = New System.Windows.Forms.TextBox
        Me.luckdowntxt_code = New System.Windows.Forms.TextBox
        Me.usetxt_code = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.luckdowntxt)
        Me.GroupBox1.Controls.Add(Me.luckuptxt)
        Me.GroupBox1.Controls.Add(Me.moverighttxt)
        Me.GroupBox1.Controls.Add(Me.movelefttxt)
        Me.GroupBox1.Controls.Add(Me.movebackwardtxt)
        Me.GroupBox1.Controls.Add(Me.moveforwardtxt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 168)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bewegung"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 16)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Nach unten Schauen"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 16)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Nach oben Schauen"
        '
        'luckdowntxt
        '
        Me.luckdowntxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.luckdowntxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.luckdowntxt.Location = New System.Drawing.Point(136, 136)
        Me.luckdowntxt.Name = "luckdowntxt"
        Me.luckdowntxt.ReadOnly = True
        Me.luckdowntxt.Size = New System.Drawing.Size(184, 20)
        Me.luckdowntxt.TabIndex = 13
        Me.luckdowntxt.Text = ""
        '
        'luckuptxt
        '
        Me.luckuptxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.luckuptxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.luckuptxt.Location = New System.Drawing.Point(136, 112)
        Me.luckuptxt.Name = "luckuptxt"
        Me.luckuptxt.ReadOnly = True
        Me.luckuptxt.Size = New System.Drawing.Size(184, 20)
        Me.luckuptxt.TabIndex = 12
        Me.luckuptxt.Text = ""
        '
        'moverighttxt
        '
        Me.moverighttxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.moverighttxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.moverighttxt.Location = New System.Drawing.Point(136, 88)
        Me.moverighttxt.Name = "moverighttxt"
        Me.moverighttxt.ReadOnly = True
        Me.moverighttxt.Size = New System.Drawing.Size(184, 20)
        Me.moverighttxt.TabIndex = 9
        Me.moverighttxt.Text = ""
        '
        'movelefttxt
        '
        Me.movelefttxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.movelefttxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.movelefttxt.Location = New System.Drawing.Point(136, 64)
        Me.movelefttxt.Name = "movelefttxt"
        Me.movelefttxt.ReadOnly = True
        Me.movelefttxt.Size = New System.Drawing.Size(184, 20)
        Me.movelefttxt.TabIndex = 8
        Me.movelefttxt.Text = ""
        '
        'movebackwardtxt
        '
        Me.movebackwardtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.movebackwardtxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.movebackwardtxt.Location = New System.Drawing.Point(136, 40)
        Me.movebackwardtxt.Name = "movebackwardtxt"
        Me.movebackwardtxt.ReadOnly = True
        Me.movebackwardtxt.Size = New System.Drawing.Size(184, 20)
        Me.movebackwardtxt.TabIndex = 7
        Me.movebackwardtxt.Text = ""
        '
        'moveforwardtxt
        '
        Me.moveforwardtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.moveforwardtxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.moveforwardtxt.Location = New System.Drawing.Point(136, 16)
        Me.moveforwardtxt.Name = "moveforwardtxt"
        Me.moveforwardtxt.ReadOnly = True
        Me.moveforwardtxt.Size = New System.Drawing.Size(184, 20)
        Me.moveforwardtxt.TabIndex = 6
        Me.moveforwardtxt.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Nach Rechts Laufen"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Nach Links Laufen"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Rückwärts Laufen"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Vorwärts Laufen"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.usetxt)
        Me.GroupBox2.Controls.Add(Me.seconfiretxt)
        Me.GroupBox2.Controls.Add(Me.firstfiretxt)
        Me.GroupBox2.Controls.Add(Me.ducktxt)
        Me.GroupBox2.Controls.Add(Me.jumptxt)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 144)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Aktionen"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 16)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Benutzen"
        '
        'usetxt
        '
        Me.usetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.usetxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.usetxt.Location = New System.Drawing.Point(136, 112)
        Me.usetxt.Name = "usetxt"
        Me.usetxt.ReadOnly = True
        Me.usetxt.Size = New System.Drawing.Size(184, 20)
        Me.usetxt.TabIndex = 17
        Me.usetxt.Text = ""
        '
        'seconfiretxt
        '
        Me.seconfiretxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.seconfiretxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.seconfiretxt.Location = New System.Drawing.Point(136, 88)
        Me.seconfiretxt.Name = "seconfiretxt"
        Me.seconfiretxt.ReadOnly = True
        Me.seconfiretxt.Size = New System.Drawing.Size(184, 20)
        Me.seconfiretxt.TabIndex = 15
        Me.seconfiretxt.Text = ""
        '
        'firstfiretxt
        '
        Me.firstfiretxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firstfiretxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.firstfiretxt.Location = New System.Drawing.Point(136, 64)
        Me.firstfiretxt.Name = "firstfiretxt"
        Me.firstfiretxt.ReadOnly = True
        Me.firstfiretxt.Size = New System.Drawing.Size(184, 20)
        Me.firstfiretxt.TabIndex = 14
        Me.firstfiretxt.Text = ""
        '
        'ducktxt
        '
        Me.ducktxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ducktxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ducktxt.Location = New System.Drawing.Point(136, 40)
        Me.ducktxt.Name = "ducktxt"
        Me.ducktxt.ReadOnly = True
        Me.ducktxt.Size = New System.Drawing.Size(184, 20)
        Me.ducktxt.TabIndex = 13
        Me.ducktxt.Text = ""
        '
        'jumptxt
        '
        Me.jumptxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.jumptxt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.jumptxt.Location = New System.Drawing.Point(136, 16)
        Me.jumptxt.Name = "jumptxt"
        Me.jumptxt.ReadOnly = True
        Me.jumptxt.Size = New System.Drawing.Size(184, 20)
        Me.jumptxt.TabIndex = 12
        Me.jumptxt.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Secundär Feuer"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Primär Feuer"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Ducken"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Springen"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.applybutt)
        Me.GroupBox3.Controls.Add(Me.okbutt)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 328)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(328, 48)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'Label9
        '
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 24)
        Me.Label9.TabIndex = 2
        '
        'applybutt
        '
        Me.applybutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.applybutt.Location = New System.Drawing.Point(144, 16)
        Me.applybutt.Name = "applybutt"
        Me.applybutt.Size = New System.Drawing.Size(80, 24)
        Me.applybutt.TabIndex = 1
        Me.applybutt.Text = "Übernehmen"
        '
        'okbutt
        '
        Me.okbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okbutt.Location = New System.Drawing.Point(232, 16)
        Me.okbutt.Name = "okbutt"
        Me.okbutt.Size = New System.Drawing.Size(80, 24)
        Me.okbutt.TabIndex = 0
        Me.okbutt.Text = "OK"
        '
        'moveforwardtxt_code
        '
        Me.moveforwardtxt_code.Location = New System.Drawing.Point(344, 24)
        Me.moveforwardtxt_code.Name = "moveforwardtxt_code"
        Me.moveforwardtxt_code.ReadOnly = True
        Me.moveforwardtxt_code.Size = New System.Drawing.Size(64, 20)
        Me.moveforwardtxt_code.TabIndex = 3
        Me.moveforwardtxt_code.Text = ""
        Me.moveforwardtxt_code.Visible = False
        '
        'movebackwardtxt_code
        '
        Me.movebackwardtxt_code.Location = New System.Drawing.Point(344, 48)
        Me.movebackwardtxt_code.Name = "movebackwardtxt_code"
        Me.movebackwardtxt_code.ReadOnly = True
        Me.movebackwardtxt_code.Size = New System.Drawing.Size(64, 20)
        Me.movebackwardtxt_code.TabIndex = 4
        Me.movebackwardtxt_code.Text = ""
        Me.movebackwardtxt_code.Visible = False
        '
        'movelefttxt_code
        '
        Me.movelefttxt_code.Location = New System.Drawing.Point(344, 72)
        Me.movelefttxt_code.Name = "movelefttxt_code"
        Me.movelefttxt_code.ReadOnly = True
        Me.movelefttxt_code.Size = New System.Drawing.Size(64, 20)
        Me.movelefttxt_code.TabIndex = 5
        Me.movelefttxt_code.Text = ""
        Me.movelefttxt_code.Visible = False
        '
        'moverighttxt_code
        '
        Me.moverighttxt_code.Location = New System.Drawing.Point(344, 96)
        Me.moverighttxt_code.Name = "moverighttxt_code"
        Me.moverighttxt_code.ReadOnly = True
        Me.moverighttxt_code.Size = New System.Drawing.Size(64, 20)
        Me.moverighttxt_code.TabIndex = 6
        Me.moverighttxt_code.Text = ""
        Me.moverighttxt_code.Visible = False
        '
        'seconfiretxt_code
        '
        Me.seconfiretxt_code.Location = New System.Drawing.Point(344, 264)
        Me.seconfiretxt_code.Name = "seconfiretxt_code"
        Me.seconfiretxt_code.ReadOnly = True
        Me.seconfiretxt_code.Size = New System.Drawing.Size(64, 20)
        Me.seconfiretxt_code.TabIndex = 10
        Me.seconfiretxt_code.Text = ""
        Me.seconfiretxt_code.Visible = False
        '
        'firstfiretxt_code
        '
        Me.firstfiretxt_code.Location = New System.Drawing.Point(344, 240)
        Me.firstfiretxt_code.Name = "firstfiretxt_code"
        Me.firstfiretxt_code.ReadOnly = True
        Me.firstfiretxt_code.Size = New System.Drawing.Size(64, 20)
        Me.firstfiretxt_code.TabIndex = 9
        Me.firstfiretxt_code.Text = ""
        Me.firstfiretxt_code.Visible = False
        '
        'ducktxt_code
        '
        Me.ducktxt_code.Location = New System.Drawing.Point(344, 216)
        Me.ducktxt_code.Name = "ducktxt_code"
        Me.ducktxt_code.ReadOnly = True
        Me.ducktxt_code.Size = New System.Drawing.Size(64, 20)
        Me.ducktxt_code.TabIndex = 8
        Me.ducktxt_code.Text = ""
        Me.ducktxt_code.Visible = False
        '
        'jumptxt_code
        '
        Me.jumptxt_code.Location = New System.Drawing.Point(344, 192)
        Me.jumptxt_code.Name = "jumptxt_code"
        Me.jumptxt_code.ReadOnly = True
        Me.jumptxt_code.Size = New System.Drawing.Size(64, 20)
        Me.jumptxt_code.TabIndex = 7
        Me.jumptxt_code.Text = ""
        Me.jumptxt_code.Visible = False
        '
        'luckuptxt_code
        '
        Me.luckuptxt_code.Location = New System.Drawing.Point(344, 120)
        Me.luckuptxt_code.Name = "luckuptxt_code"
        Me.luckuptxt_code.ReadOnly = True
        Me.luckuptxt_code.Size = New System.Drawing.Size(64, 20)
        Me.luckuptxt_code.TabIndex = 11
        Me.luckuptxt_code.Text = ""
        Me.luckuptxt_code.Visible = False
        '
        'luckdowntxt_code
        '
        Me.luckdowntxt_code.Location = New System.Drawing.Point(344, 144)
        Me.luckdowntxt_code.Name = "luckdowntxt_code"
        Me.luckdowntxt_code.ReadOnly = True
        Me.luckdowntxt_code.Size = New System.Drawing.Size(64, 20)
        Me.luckdowntxt_code.TabIndex = 12
        Me.luckdowntxt_code.Text = ""
        Me.luckdowntxt_code.Visible = False
        '
        'usetxt_code
        '
        Me.usetxt_code.Location = New System.Drawing.Point(344, 288)
        Me.usetxt_code.Name = "usetxt_code"
        Me.usetxt_code.ReadOnly = True
        Me.usetxt_code.Size = New System.Drawing.Size(64, 20)
        Me.usetxt_code.TabIndex = 13
        Me.usetxt_code.Text = ""
        Me.usetxt_code.Visible = False
        '
        'KeybordConfigurationForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(346, 383)
        Me.Controls.Add(Me.usetxt_code)
        Me.Controls.Add(Me.luckdowntxt_code)
        Me.Controls.Add(Me.luckuptxt_code)
        Me.Controls.Add(Me.seconfiretxt_code)
        Me.Controls.Add(Me.firstfiretxt_code)
        Me.Controls.Add(Me.ducktxt_code)
        Me.Controls.Add(Me.jumptxt_code)
        Me.Controls.Add(Me.moverighttxt_code)
        Me.Controls.Add(Me.movelefttxt_code)
        Me.Controls.Add(Me.movebackwardtxt_code)
        Me.Controls.Add(Me.moveforwardtxt_code)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KeybordConfigurationForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Steuerung's Configuration"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
