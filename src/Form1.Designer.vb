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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Eat = New System.Windows.Forms.Button()
        Me.Drink = New System.Windows.Forms.Button()
        Me.GW = New System.Windows.Forms.Label()
        Me.WW = New System.Windows.Forms.Label()
        Me.Pts = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.C3 = New System.Windows.Forms.Label()
        Me.C2 = New System.Windows.Forms.Label()
        Me.C1 = New System.Windows.Forms.Label()
        Me.Out = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Water = New System.Windows.Forms.Label()
        Me.Grass = New System.Windows.Forms.Label()
        Me.Sow = New System.Windows.Forms.Button()
        Me.Draw = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Wool2 = New System.Windows.Forms.PictureBox()
        Me.Wool1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Menu1 = New Peternakan.Menu()
        Me.Domba1 = New Peternakan.Domba()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wool2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wool1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'Eat
        '
        Me.Eat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Eat.Location = New System.Drawing.Point(443, 348)
        Me.Eat.Name = "Eat"
        Me.Eat.Size = New System.Drawing.Size(75, 23)
        Me.Eat.TabIndex = 5
        Me.Eat.Text = "Feed"
        Me.Eat.UseVisualStyleBackColor = True
        '
        'Drink
        '
        Me.Drink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Drink.Location = New System.Drawing.Point(443, 377)
        Me.Drink.Name = "Drink"
        Me.Drink.Size = New System.Drawing.Size(75, 23)
        Me.Drink.TabIndex = 6
        Me.Drink.Text = "Give a Drink"
        Me.Drink.UseVisualStyleBackColor = True
        '
        'GW
        '
        Me.GW.AutoSize = True
        Me.GW.Location = New System.Drawing.Point(769, 148)
        Me.GW.Name = "GW"
        Me.GW.Size = New System.Drawing.Size(13, 13)
        Me.GW.TabIndex = 14
        Me.GW.Text = "0"
        '
        'WW
        '
        Me.WW.AutoSize = True
        Me.WW.Location = New System.Drawing.Point(769, 204)
        Me.WW.Name = "WW"
        Me.WW.Size = New System.Drawing.Size(13, 13)
        Me.WW.TabIndex = 15
        Me.WW.Text = "0"
        '
        'Pts
        '
        Me.Pts.AutoSize = True
        Me.Pts.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pts.Location = New System.Drawing.Point(84, 536)
        Me.Pts.Name = "Pts"
        Me.Pts.Size = New System.Drawing.Size(21, 24)
        Me.Pts.TabIndex = 18
        Me.Pts.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(683, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 24)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Inventory"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 24)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Supply"
        '
        'C3
        '
        Me.C3.AutoSize = True
        Me.C3.Location = New System.Drawing.Point(49, 260)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(13, 13)
        Me.C3.TabIndex = 26
        Me.C3.Text = "0"
        '
        'C2
        '
        Me.C2.AutoSize = True
        Me.C2.Location = New System.Drawing.Point(49, 204)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(13, 13)
        Me.C2.TabIndex = 25
        Me.C2.Text = "0"
        '
        'C1
        '
        Me.C1.AutoSize = True
        Me.C1.Location = New System.Drawing.Point(49, 148)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(13, 13)
        Me.C1.TabIndex = 24
        Me.C1.Text = "0"
        '
        'Out
        '
        Me.Out.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Out.Location = New System.Drawing.Point(733, 514)
        Me.Out.Name = "Out"
        Me.Out.Size = New System.Drawing.Size(49, 46)
        Me.Out.TabIndex = 27
        Me.Out.Text = "EXIT"
        Me.Out.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(210, 507)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 24)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Resources"
        '
        'Water
        '
        Me.Water.AutoSize = True
        Me.Water.Location = New System.Drawing.Point(515, 521)
        Me.Water.Name = "Water"
        Me.Water.Size = New System.Drawing.Size(25, 13)
        Me.Water.TabIndex = 34
        Me.Water.Text = "100"
        '
        'Grass
        '
        Me.Grass.AutoSize = True
        Me.Grass.Location = New System.Drawing.Point(403, 521)
        Me.Grass.Name = "Grass"
        Me.Grass.Size = New System.Drawing.Size(25, 13)
        Me.Grass.TabIndex = 33
        Me.Grass.Text = "100"
        '
        'Sow
        '
        Me.Sow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sow.Location = New System.Drawing.Point(360, 544)
        Me.Sow.Name = "Sow"
        Me.Sow.Size = New System.Drawing.Size(75, 23)
        Me.Sow.TabIndex = 31
        Me.Sow.Text = "Replant"
        Me.Sow.UseVisualStyleBackColor = True
        '
        'Draw
        '
        Me.Draw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Draw.Location = New System.Drawing.Point(465, 544)
        Me.Draw.Name = "Draw"
        Me.Draw.Size = New System.Drawing.Size(75, 23)
        Me.Draw.TabIndex = 32
        Me.Draw.Text = "Refill"
        Me.Draw.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 536)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Score :"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.waterdrop
        Me.PictureBox5.Location = New System.Drawing.Point(465, 464)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(72, 67)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 36
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "This is your Water resource for fetching" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on water to the sheep")
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.Grass
        Me.PictureBox4.Location = New System.Drawing.Point(360, 464)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(66, 67)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 35
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "This is your Grass resource for feeding the sheep")
        '
        'Wool2
        '
        Me.Wool2.BackColor = System.Drawing.Color.Transparent
        Me.Wool2.Image = My.Resources.Resources.WhiteWool
        Me.Wool2.Location = New System.Drawing.Point(732, 167)
        Me.Wool2.Name = "Wool2"
        Me.Wool2.Size = New System.Drawing.Size(50, 50)
        Me.Wool2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Wool2.TabIndex = 12
        Me.Wool2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wool2, "Supreme Quality Wool (Codename : Supreme)")
        '
        'Wool1
        '
        Me.Wool1.BackColor = System.Drawing.Color.Transparent
        Me.Wool1.Image = My.Resources.Resources.GrayWool
        Me.Wool1.Location = New System.Drawing.Point(732, 111)
        Me.Wool1.Name = "Wool1"
        Me.Wool1.Size = New System.Drawing.Size(50, 50)
        Me.Wool1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Wool1.TabIndex = 11
        Me.Wool1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Wool1, "Fair Quality Wool (Codename : Fair)")
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.cloth_1
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(13, 115)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(49, 46)
        Me.Button2.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.Button2, "Each traded with :                     Gain :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1x Fair                                         100 point " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.cloth_2
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(13, 171)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(49, 46)
        Me.Button3.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.Button3, "Each traded with :                     Gain :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2x Fair                                         250 point " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1x Supreme" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.cloth_3
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(12, 227)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(49, 46)
        Me.Button4.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.Button4, "Each traded with :                     Gain :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2x Supreme                               400 point " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Menu1
        '
        Me.Menu1.BackgroundImage = CType(resources.GetObject("Menu1.BackgroundImage"), System.Drawing.Image)
        Me.Menu1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Menu1.Location = New System.Drawing.Point(-1, 0)
        Me.Menu1.Name = "Menu1"
        Me.Menu1.Size = New System.Drawing.Size(800, 600)
        Me.Menu1.TabIndex = 41
        '
        'Domba1
        '
        Me.Domba1.BackColor = System.Drawing.Color.Transparent
        Me.Domba1.Location = New System.Drawing.Point(107, 9)
        Me.Domba1.Name = "Domba1"
        Me.Domba1.Size = New System.Drawing.Size(675, 512)
        Me.Domba1.TabIndex = 2
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Field8
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(794, 572)
        Me.ControlBox = False
        Me.Controls.Add(Me.Menu1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Water)
        Me.Controls.Add(Me.Grass)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Sow)
        Me.Controls.Add(Me.Draw)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Out)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Pts)
        Me.Controls.Add(Me.WW)
        Me.Controls.Add(Me.GW)
        Me.Controls.Add(Me.Wool2)
        Me.Controls.Add(Me.Wool1)
        Me.Controls.Add(Me.Drink)
        Me.Controls.Add(Me.Eat)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Domba1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ranch Master"
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wool2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wool1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Eat As System.Windows.Forms.Button
    Friend WithEvents Drink As System.Windows.Forms.Button
    Friend WithEvents Wool1 As System.Windows.Forms.PictureBox
    Friend WithEvents Wool2 As System.Windows.Forms.PictureBox
    Friend WithEvents GW As System.Windows.Forms.Label
    Friend WithEvents WW As System.Windows.Forms.Label
    Friend WithEvents Pts As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents C3 As System.Windows.Forms.Label
    Friend WithEvents C2 As System.Windows.Forms.Label
    Friend WithEvents C1 As System.Windows.Forms.Label
    Friend WithEvents Out As System.Windows.Forms.Button
    Friend WithEvents Domba1 As Peternakan.Domba
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Water As System.Windows.Forms.Label
    Friend WithEvents Grass As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Sow As System.Windows.Forms.Button
    Friend WithEvents Draw As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Menu1 As Peternakan.Menu
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
