<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cKey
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
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.up4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.up5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.up2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.up3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.up1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.down5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.down4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.down3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.down2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.down1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.llNew = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Cross
        Me.RectangleShape5.Location = New System.Drawing.Point(4, 5)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape5.Size = New System.Drawing.Size(160, 90)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.up4, Me.up5, Me.up2, Me.up3, Me.up1, Me.down5, Me.down4, Me.down3, Me.down2, Me.down1, Me.RectangleShape5})
        Me.ShapeContainer1.Size = New System.Drawing.Size(183, 95)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'up4
        '
        Me.up4.BackColor = System.Drawing.Color.Gray
        Me.up4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.up4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.up4.Enabled = False
        Me.up4.Location = New System.Drawing.Point(110, 17)
        Me.up4.Name = "up4"
        Me.up4.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.up4.Size = New System.Drawing.Size(10, 10)
        '
        'up5
        '
        Me.up5.BackColor = System.Drawing.Color.Gray
        Me.up5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.up5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.up5.Enabled = False
        Me.up5.Location = New System.Drawing.Point(135, 17)
        Me.up5.Name = "up5"
        Me.up5.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.up5.Size = New System.Drawing.Size(10, 10)
        '
        'up2
        '
        Me.up2.BackColor = System.Drawing.Color.Gray
        Me.up2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.up2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.up2.Enabled = False
        Me.up2.Location = New System.Drawing.Point(60, 17)
        Me.up2.Name = "up2"
        Me.up2.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.up2.Size = New System.Drawing.Size(10, 10)
        '
        'up3
        '
        Me.up3.BackColor = System.Drawing.Color.Gray
        Me.up3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.up3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.up3.Enabled = False
        Me.up3.Location = New System.Drawing.Point(85, 17)
        Me.up3.Name = "up3"
        Me.up3.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.up3.Size = New System.Drawing.Size(10, 10)
        '
        'up1
        '
        Me.up1.BackColor = System.Drawing.Color.Gray
        Me.up1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.up1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.up1.Enabled = False
        Me.up1.Location = New System.Drawing.Point(35, 17)
        Me.up1.Name = "up1"
        Me.up1.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.up1.Size = New System.Drawing.Size(10, 10)
        '
        'down5
        '
        Me.down5.BackColor = System.Drawing.Color.Gray
        Me.down5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.down5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.down5.Enabled = False
        Me.down5.Location = New System.Drawing.Point(135, 55)
        Me.down5.Name = "down5"
        Me.down5.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.down5.Size = New System.Drawing.Size(10, 10)
        '
        'down4
        '
        Me.down4.BackColor = System.Drawing.Color.Gray
        Me.down4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.down4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.down4.Enabled = False
        Me.down4.Location = New System.Drawing.Point(110, 55)
        Me.down4.Name = "down4"
        Me.down4.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.down4.Size = New System.Drawing.Size(10, 10)
        '
        'down3
        '
        Me.down3.BackColor = System.Drawing.Color.Gray
        Me.down3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.down3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.down3.Enabled = False
        Me.down3.Location = New System.Drawing.Point(85, 55)
        Me.down3.Name = "down3"
        Me.down3.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.down3.Size = New System.Drawing.Size(10, 10)
        '
        'down2
        '
        Me.down2.BackColor = System.Drawing.Color.Gray
        Me.down2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.down2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.down2.Enabled = False
        Me.down2.Location = New System.Drawing.Point(60, 55)
        Me.down2.Name = "down2"
        Me.down2.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.down2.Size = New System.Drawing.Size(10, 10)
        '
        'down1
        '
        Me.down1.BackColor = System.Drawing.Color.Gray
        Me.down1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.down1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.down1.Enabled = False
        Me.down1.Location = New System.Drawing.Point(35, 55)
        Me.down1.Name = "down1"
        Me.down1.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.down1.Size = New System.Drawing.Size(10, 10)
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb1.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1.Location = New System.Drawing.Point(29, 28)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(24, 27)
        Me.lb1.TabIndex = 9
        Me.lb1.Text = "0"
        '
        'lb2
        '
        Me.lb2.AutoSize = True
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb2.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2.Location = New System.Drawing.Point(54, 28)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(24, 27)
        Me.lb2.TabIndex = 10
        Me.lb2.Text = "0"
        '
        'lb3
        '
        Me.lb3.AutoSize = True
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb3.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3.Location = New System.Drawing.Point(79, 28)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(24, 27)
        Me.lb3.TabIndex = 11
        Me.lb3.Text = "0"
        '
        'lb4
        '
        Me.lb4.AutoSize = True
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb4.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4.Location = New System.Drawing.Point(104, 28)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(24, 27)
        Me.lb4.TabIndex = 12
        Me.lb4.Text = "0"
        '
        'lb5
        '
        Me.lb5.AutoSize = True
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb5.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5.Location = New System.Drawing.Point(129, 28)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(24, 27)
        Me.lb5.TabIndex = 13
        Me.lb5.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "+"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(29, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Encryption Key"
        '
        'llNew
        '
        Me.llNew.ActiveLinkColor = System.Drawing.Color.White
        Me.llNew.AutoSize = True
        Me.llNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.llNew.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.llNew.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.llNew.Location = New System.Drawing.Point(109, 72)
        Me.llNew.Name = "llNew"
        Me.llNew.Size = New System.Drawing.Size(37, 16)
        Me.llNew.TabIndex = 18
        Me.llNew.TabStop = True
        Me.llNew.Text = "(New)"
        '
        'cKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.llNew)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lb5)
        Me.Controls.Add(Me.lb4)
        Me.Controls.Add(Me.lb3)
        Me.Controls.Add(Me.lb2)
        Me.Controls.Add(Me.lb1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "cKey"
        Me.Size = New System.Drawing.Size(183, 95)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents up4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents up5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents up2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents up3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents up1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents down5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents down4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents down3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents down2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents down1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Friend WithEvents llNew As System.Windows.Forms.LinkLabel

End Class
