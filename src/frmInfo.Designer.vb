<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfo))
        Me.cmdAbout = New System.Windows.Forms.Button()
        Me.cmdHints = New System.Windows.Forms.Button()
        Me.cmdNMP = New System.Windows.Forms.Button()
        Me.cmdNMU = New System.Windows.Forms.Button()
        Me.rtbText = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.wb = New System.Windows.Forms.WebBrowser()
        Me.cmdDown = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdAbout
        '
        Me.cmdAbout.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAbout.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdAbout.ForeColor = System.Drawing.Color.Black
        Me.cmdAbout.Location = New System.Drawing.Point(12, 12)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(60, 25)
        Me.cmdAbout.TabIndex = 29
        Me.cmdAbout.TabStop = False
        Me.cmdAbout.Text = "About"
        Me.cmdAbout.UseVisualStyleBackColor = True
        '
        'cmdHints
        '
        Me.cmdHints.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdHints.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHints.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdHints.ForeColor = System.Drawing.Color.Black
        Me.cmdHints.Location = New System.Drawing.Point(78, 12)
        Me.cmdHints.Name = "cmdHints"
        Me.cmdHints.Size = New System.Drawing.Size(60, 25)
        Me.cmdHints.TabIndex = 30
        Me.cmdHints.TabStop = False
        Me.cmdHints.Text = "Hints"
        Me.cmdHints.UseVisualStyleBackColor = True
        '
        'cmdNMP
        '
        Me.cmdNMP.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdNMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNMP.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdNMP.ForeColor = System.Drawing.Color.Chartreuse
        Me.cmdNMP.Location = New System.Drawing.Point(144, 12)
        Me.cmdNMP.Name = "cmdNMP"
        Me.cmdNMP.Size = New System.Drawing.Size(115, 25)
        Me.cmdNMP.TabIndex = 31
        Me.cmdNMP.TabStop = False
        Me.cmdNMP.Text = "NumberMe Pro"
        Me.cmdNMP.UseVisualStyleBackColor = True
        '
        'cmdNMU
        '
        Me.cmdNMU.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdNMU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNMU.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdNMU.ForeColor = System.Drawing.Color.Orange
        Me.cmdNMU.Location = New System.Drawing.Point(265, 12)
        Me.cmdNMU.Name = "cmdNMU"
        Me.cmdNMU.Size = New System.Drawing.Size(135, 25)
        Me.cmdNMU.TabIndex = 32
        Me.cmdNMU.TabStop = False
        Me.cmdNMU.Text = "NumberMe Ultimate"
        Me.cmdNMU.UseVisualStyleBackColor = True
        '
        'rtbText
        '
        Me.rtbText.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbText.Cursor = System.Windows.Forms.Cursors.Cross
        Me.rtbText.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rtbText.ForeColor = System.Drawing.Color.Lime
        Me.rtbText.Location = New System.Drawing.Point(19, 119)
        Me.rtbText.Name = "rtbText"
        Me.rtbText.Size = New System.Drawing.Size(376, 108)
        Me.rtbText.TabIndex = 33
        Me.rtbText.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(377, 23)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "NumberMe (Powered by Contoso s.r.o.)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Kristen ITC", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 18)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Author: John Doe"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Kristen ITC", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(215, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 18)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Contact: contact@mail.example"
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Enabled = False
        Me.RectangleShape5.Location = New System.Drawing.Point(12, 42)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(387, 68)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape5})
        Me.ShapeContainer1.Size = New System.Drawing.Size(411, 243)
        Me.ShapeContainer1.TabIndex = 37
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(12, 116)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(387, 117)
        '
        'wb
        '
        Me.wb.Location = New System.Drawing.Point(12, 209)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.Size = New System.Drawing.Size(88, 25)
        Me.wb.TabIndex = 38
        Me.wb.Url = New System.Uri("", System.UriKind.Relative)
        Me.wb.Visible = False
        '
        'cmdDown
        '
        Me.cmdDown.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDown.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdDown.ForeColor = System.Drawing.Color.Black
        Me.cmdDown.Location = New System.Drawing.Point(279, 202)
        Me.cmdDown.Name = "cmdDown"
        Me.cmdDown.Size = New System.Drawing.Size(87, 25)
        Me.cmdDown.TabIndex = 39
        Me.cmdDown.TabStop = False
        Me.cmdDown.Text = "Download"
        Me.cmdDown.UseVisualStyleBackColor = True
        Me.cmdDown.Visible = False
        '
        'frmInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(411, 243)
        Me.Controls.Add(Me.cmdDown)
        Me.Controls.Add(Me.wb)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rtbText)
        Me.Controls.Add(Me.cmdNMU)
        Me.Controls.Add(Me.cmdNMP)
        Me.Controls.Add(Me.cmdHints)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInfo"
        Me.Text = "NumberMe - Info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdAbout As System.Windows.Forms.Button
    Friend WithEvents cmdHints As System.Windows.Forms.Button
    Friend WithEvents cmdNMP As System.Windows.Forms.Button
    Friend WithEvents cmdNMU As System.Windows.Forms.Button
    Friend WithEvents rtbText As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents wb As System.Windows.Forms.WebBrowser
    Friend WithEvents cmdDown As System.Windows.Forms.Button
End Class
