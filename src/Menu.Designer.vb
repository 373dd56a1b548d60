<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu))
        Me.Brand = New System.Windows.Forms.Label()
        Me.Start = New System.Windows.Forms.Label()
        Me.Credits = New System.Windows.Forms.Label()
        Me.Quit = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Board1 = New Peternakan.Board()
        Me.SuspendLayout()
        '
        'Brand
        '
        Me.Brand.AutoSize = True
        Me.Brand.BackColor = System.Drawing.Color.Transparent
        Me.Brand.Font = New System.Drawing.Font("Modern No. 20", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Brand.ForeColor = System.Drawing.Color.LimeGreen
        Me.Brand.Location = New System.Drawing.Point(146, 205)
        Me.Brand.Name = "Brand"
        Me.Brand.Size = New System.Drawing.Size(306, 50)
        Me.Brand.TabIndex = 0
        Me.Brand.Text = "Ranch Master"
        '
        'Start
        '
        Me.Start.AutoSize = True
        Me.Start.BackColor = System.Drawing.Color.Transparent
        Me.Start.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Start.Font = New System.Drawing.Font("Modern No. 20", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start.Location = New System.Drawing.Point(493, 151)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(148, 29)
        Me.Start.TabIndex = 1
        Me.Start.Text = "Start Game"
        '
        'Credits
        '
        Me.Credits.AutoSize = True
        Me.Credits.BackColor = System.Drawing.Color.Transparent
        Me.Credits.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Credits.Font = New System.Drawing.Font("Modern No. 20", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Credits.Location = New System.Drawing.Point(493, 205)
        Me.Credits.Name = "Credits"
        Me.Credits.Size = New System.Drawing.Size(96, 29)
        Me.Credits.TabIndex = 3
        Me.Credits.Text = "Credits"
        '
        'Quit
        '
        Me.Quit.AutoSize = True
        Me.Quit.BackColor = System.Drawing.Color.Transparent
        Me.Quit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Quit.Font = New System.Drawing.Font("Modern No. 20", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.Location = New System.Drawing.Point(493, 258)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(65, 29)
        Me.Quit.TabIndex = 4
        Me.Quit.Text = "Quit"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Modern No. 20", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(493, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Start Game"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(800, 600)
        Me.ShapeContainer1.TabIndex = 5
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 466
        Me.LineShape1.X2 = 465
        Me.LineShape1.Y1 = 136
        Me.LineShape1.Y2 = 302
        '
        'Board1
        '
        Me.Board1.BackColor = System.Drawing.Color.Transparent
        Me.Board1.BackgroundImage = CType(resources.GetObject("Board1.BackgroundImage"), System.Drawing.Image)
        Me.Board1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Board1.Location = New System.Drawing.Point(155, 136)
        Me.Board1.Name = "Board1"
        Me.Board1.Size = New System.Drawing.Size(258, 305)
        Me.Board1.TabIndex = 6
        Me.Board1.Visible = False
        '
        'Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Peternakan.My.Resources.Resources.Fields_by_ArtistA
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Board1)
        Me.Controls.Add(Me.Quit)
        Me.Controls.Add(Me.Credits)
        Me.Controls.Add(Me.Start)
        Me.Controls.Add(Me.Brand)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "Menu"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Start As System.Windows.Forms.Label
    Friend WithEvents Credits As System.Windows.Forms.Label
    Friend WithEvents Quit As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Board1 As Peternakan.Board
    Public WithEvents Brand As System.Windows.Forms.Label

End Class
