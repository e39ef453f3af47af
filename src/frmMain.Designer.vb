<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.rtbOUT = New System.Windows.Forms.RichTextBox()
        Me.rtbIN = New System.Windows.Forms.RichTextBox()
        Me.cmdDO = New System.Windows.Forms.Button()
        Me.timS = New System.Windows.Forms.Timer(Me.components)
        Me.cmdDec = New System.Windows.Forms.Button()
        Me.lblUsed = New System.Windows.Forms.Label()
        Me.lblRmn = New System.Windows.Forms.Label()
        Me.cmdClr = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rsBar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.lblPrg = New System.Windows.Forms.Label()
        Me.lblDefUsed = New System.Windows.Forms.Label()
        Me.lblRmnDef = New System.Windows.Forms.Label()
        Me.lblPrgDef = New System.Windows.Forms.Label()
        Me.lblES = New System.Windows.Forms.Label()
        Me.cmdS1 = New System.Windows.Forms.Button()
        Me.cmdS2 = New System.Windows.Forms.Button()
        Me.cmdS4 = New System.Windows.Forms.Button()
        Me.cmdS3 = New System.Windows.Forms.Button()
        Me.cmdSwitch = New System.Windows.Forms.Button()
        Me.cmdCopy = New System.Windows.Forms.Button()
        Me.cmdPaste = New System.Windows.Forms.Button()
        Me.lblTool = New System.Windows.Forms.Label()
        Me.cmdInfo = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.ToolT = New System.Windows.Forms.ToolTip(Me.components)
        Me.CKey1 = New NumberMe.cKey()
        Me.SuspendLayout()
        '
        'rtbOUT
        '
        Me.rtbOUT.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbOUT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbOUT.Cursor = System.Windows.Forms.Cursors.Cross
        Me.rtbOUT.Font = New System.Drawing.Font("Trebuchet MS", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rtbOUT.ForeColor = System.Drawing.Color.Lime
        Me.rtbOUT.Location = New System.Drawing.Point(23, 142)
        Me.rtbOUT.Name = "rtbOUT"
        Me.rtbOUT.ReadOnly = True
        Me.rtbOUT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rtbOUT.Size = New System.Drawing.Size(521, 196)
        Me.rtbOUT.TabIndex = 1
        Me.rtbOUT.TabStop = False
        Me.rtbOUT.Text = ""
        Me.rtbOUT.ZoomFactor = 0.3!
        '
        'rtbIN
        '
        Me.rtbIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rtbIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbIN.Cursor = System.Windows.Forms.Cursors.Cross
        Me.rtbIN.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rtbIN.ForeColor = System.Drawing.Color.Yellow
        Me.rtbIN.Location = New System.Drawing.Point(23, 43)
        Me.rtbIN.MaxLength = 480
        Me.rtbIN.Name = "rtbIN"
        Me.rtbIN.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbIN.Size = New System.Drawing.Size(521, 86)
        Me.rtbIN.TabIndex = 1
        Me.rtbIN.Text = ""
        '
        'cmdDO
        '
        Me.cmdDO.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdDO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDO.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdDO.ForeColor = System.Drawing.Color.Lime
        Me.cmdDO.Location = New System.Drawing.Point(577, 50)
        Me.cmdDO.Name = "cmdDO"
        Me.cmdDO.Size = New System.Drawing.Size(160, 25)
        Me.cmdDO.TabIndex = 2
        Me.cmdDO.TabStop = False
        Me.cmdDO.Text = "Number Me"
        Me.cmdDO.UseVisualStyleBackColor = True
        '
        'timS
        '
        Me.timS.Interval = 1
        '
        'cmdDec
        '
        Me.cmdDec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDec.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdDec.ForeColor = System.Drawing.Color.Yellow
        Me.cmdDec.Location = New System.Drawing.Point(577, 50)
        Me.cmdDec.Name = "cmdDec"
        Me.cmdDec.Size = New System.Drawing.Size(160, 25)
        Me.cmdDec.TabIndex = 4
        Me.cmdDec.TabStop = False
        Me.cmdDec.Text = "Decrypt"
        Me.cmdDec.UseVisualStyleBackColor = True
        Me.cmdDec.Visible = False
        '
        'lblUsed
        '
        Me.lblUsed.AutoSize = True
        Me.lblUsed.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUsed.ForeColor = System.Drawing.Color.Red
        Me.lblUsed.Location = New System.Drawing.Point(117, 23)
        Me.lblUsed.Name = "lblUsed"
        Me.lblUsed.Size = New System.Drawing.Size(14, 16)
        Me.lblUsed.TabIndex = 5
        Me.lblUsed.Text = "0"
        Me.lblUsed.Visible = False
        '
        'lblRmn
        '
        Me.lblRmn.AutoSize = True
        Me.lblRmn.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRmn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRmn.Location = New System.Drawing.Point(517, 23)
        Me.lblRmn.Name = "lblRmn"
        Me.lblRmn.Size = New System.Drawing.Size(26, 16)
        Me.lblRmn.TabIndex = 6
        Me.lblRmn.Text = "480"
        '
        'cmdClr
        '
        Me.cmdClr.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdClr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClr.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdClr.ForeColor = System.Drawing.Color.Black
        Me.cmdClr.Location = New System.Drawing.Point(577, 143)
        Me.cmdClr.Name = "cmdClr"
        Me.cmdClr.Size = New System.Drawing.Size(160, 25)
        Me.cmdClr.TabIndex = 7
        Me.cmdClr.TabStop = False
        Me.cmdClr.Text = "Stop / Clear"
        Me.cmdClr.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape7, Me.RectangleShape4, Me.rsBar, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(754, 382)
        Me.ShapeContainer1.TabIndex = 9
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(390, 19)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape6.Size = New System.Drawing.Size(159, 20)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Enabled = False
        Me.RectangleShape5.Location = New System.Drawing.Point(16, 19)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(374, 20)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Location = New System.Drawing.Point(390, 344)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape7.Size = New System.Drawing.Size(159, 20)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(577, 304)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape4.Size = New System.Drawing.Size(160, 60)
        '
        'rsBar
        '
        Me.rsBar.BackColor = System.Drawing.Color.Gray
        Me.rsBar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.rsBar.BorderColor = System.Drawing.Color.Black
        Me.rsBar.Enabled = False
        Me.rsBar.FillColor = System.Drawing.Color.Lime
        Me.rsBar.Location = New System.Drawing.Point(16, 344)
        Me.rsBar.Name = "rsBar"
        Me.rsBar.Size = New System.Drawing.Size(0, 20)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Enabled = False
        Me.RectangleShape3.Location = New System.Drawing.Point(16, 344)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(374, 20)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(16, 136)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(533, 208)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(16, 39)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(533, 97)
        '
        'lblPrg
        '
        Me.lblPrg.AutoSize = True
        Me.lblPrg.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPrg.Location = New System.Drawing.Point(508, 348)
        Me.lblPrg.Name = "lblPrg"
        Me.lblPrg.Size = New System.Drawing.Size(34, 16)
        Me.lblPrg.TabIndex = 10
        Me.lblPrg.Text = "Zero"
        '
        'lblDefUsed
        '
        Me.lblDefUsed.AutoSize = True
        Me.lblDefUsed.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDefUsed.ForeColor = System.Drawing.Color.Black
        Me.lblDefUsed.Location = New System.Drawing.Point(22, 23)
        Me.lblDefUsed.Name = "lblDefUsed"
        Me.lblDefUsed.Size = New System.Drawing.Size(96, 16)
        Me.lblDefUsed.TabIndex = 11
        Me.lblDefUsed.Text = "Used Characters:"
        Me.lblDefUsed.Visible = False
        '
        'lblRmnDef
        '
        Me.lblRmnDef.AutoSize = True
        Me.lblRmnDef.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRmnDef.ForeColor = System.Drawing.Color.Black
        Me.lblRmnDef.Location = New System.Drawing.Point(398, 23)
        Me.lblRmnDef.Name = "lblRmnDef"
        Me.lblRmnDef.Size = New System.Drawing.Size(122, 16)
        Me.lblRmnDef.TabIndex = 12
        Me.lblRmnDef.Text = "Remaining Characters:"
        '
        'lblPrgDef
        '
        Me.lblPrgDef.AutoSize = True
        Me.lblPrgDef.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrgDef.ForeColor = System.Drawing.Color.Black
        Me.lblPrgDef.Location = New System.Drawing.Point(398, 348)
        Me.lblPrgDef.Name = "lblPrgDef"
        Me.lblPrgDef.Size = New System.Drawing.Size(108, 16)
        Me.lblPrgDef.TabIndex = 13
        Me.lblPrgDef.Text = "Remaining Numbers:"
        '
        'lblES
        '
        Me.lblES.AutoSize = True
        Me.lblES.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblES.ForeColor = System.Drawing.Color.Black
        Me.lblES.Location = New System.Drawing.Point(612, 344)
        Me.lblES.Name = "lblES"
        Me.lblES.Size = New System.Drawing.Size(95, 16)
        Me.lblES.TabIndex = 15
        Me.lblES.Text = "Encryption Speed"
        '
        'cmdS1
        '
        Me.cmdS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdS1.ForeColor = System.Drawing.Color.Black
        Me.cmdS1.Location = New System.Drawing.Point(604, 315)
        Me.cmdS1.Name = "cmdS1"
        Me.cmdS1.Size = New System.Drawing.Size(22, 22)
        Me.cmdS1.TabIndex = 18
        Me.cmdS1.TabStop = False
        Me.cmdS1.Text = "1"
        Me.cmdS1.UseVisualStyleBackColor = False
        '
        'cmdS2
        '
        Me.cmdS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdS2.ForeColor = System.Drawing.Color.Black
        Me.cmdS2.Location = New System.Drawing.Point(634, 315)
        Me.cmdS2.Name = "cmdS2"
        Me.cmdS2.Size = New System.Drawing.Size(22, 22)
        Me.cmdS2.TabIndex = 19
        Me.cmdS2.TabStop = False
        Me.cmdS2.Text = "2"
        Me.cmdS2.UseVisualStyleBackColor = False
        '
        'cmdS4
        '
        Me.cmdS4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdS4.Enabled = False
        Me.cmdS4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdS4.ForeColor = System.Drawing.Color.Gray
        Me.cmdS4.Location = New System.Drawing.Point(694, 315)
        Me.cmdS4.Name = "cmdS4"
        Me.cmdS4.Size = New System.Drawing.Size(22, 22)
        Me.cmdS4.TabIndex = 21
        Me.cmdS4.TabStop = False
        Me.cmdS4.Text = "4"
        Me.cmdS4.UseVisualStyleBackColor = False
        '
        'cmdS3
        '
        Me.cmdS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdS3.ForeColor = System.Drawing.Color.Black
        Me.cmdS3.Location = New System.Drawing.Point(664, 315)
        Me.cmdS3.Name = "cmdS3"
        Me.cmdS3.Size = New System.Drawing.Size(22, 22)
        Me.cmdS3.TabIndex = 20
        Me.cmdS3.TabStop = False
        Me.cmdS3.Text = "3"
        Me.cmdS3.UseVisualStyleBackColor = True
        '
        'cmdSwitch
        '
        Me.cmdSwitch.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdSwitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSwitch.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdSwitch.ForeColor = System.Drawing.Color.Lime
        Me.cmdSwitch.Location = New System.Drawing.Point(577, 19)
        Me.cmdSwitch.Name = "cmdSwitch"
        Me.cmdSwitch.Size = New System.Drawing.Size(160, 25)
        Me.cmdSwitch.TabIndex = 22
        Me.cmdSwitch.TabStop = False
        Me.cmdSwitch.Text = "SWITCH MODE"
        Me.ToolT.SetToolTip(Me.cmdSwitch, "Click to switch between ENCRYPT/DECRYPT MODE")
        Me.cmdSwitch.UseVisualStyleBackColor = True
        '
        'cmdCopy
        '
        Me.cmdCopy.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCopy.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdCopy.ForeColor = System.Drawing.Color.Black
        Me.cmdCopy.Location = New System.Drawing.Point(577, 112)
        Me.cmdCopy.Name = "cmdCopy"
        Me.cmdCopy.Size = New System.Drawing.Size(160, 25)
        Me.cmdCopy.TabIndex = 26
        Me.cmdCopy.TabStop = False
        Me.cmdCopy.Text = "Copy"
        Me.cmdCopy.UseVisualStyleBackColor = True
        '
        'cmdPaste
        '
        Me.cmdPaste.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdPaste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPaste.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdPaste.ForeColor = System.Drawing.Color.Black
        Me.cmdPaste.Location = New System.Drawing.Point(577, 81)
        Me.cmdPaste.Name = "cmdPaste"
        Me.cmdPaste.Size = New System.Drawing.Size(160, 25)
        Me.cmdPaste.TabIndex = 25
        Me.cmdPaste.TabStop = False
        Me.cmdPaste.Text = "Paste"
        Me.cmdPaste.UseVisualStyleBackColor = True
        '
        'lblTool
        '
        Me.lblTool.AutoSize = True
        Me.lblTool.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTool.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTool.Location = New System.Drawing.Point(136, 23)
        Me.lblTool.Name = "lblTool"
        Me.lblTool.Size = New System.Drawing.Size(175, 16)
        Me.lblTool.TabIndex = 27
        Me.lblTool.Text = "Start typing or paste your text..."
        '
        'cmdInfo
        '
        Me.cmdInfo.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInfo.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdInfo.ForeColor = System.Drawing.Color.Black
        Me.cmdInfo.Location = New System.Drawing.Point(577, 174)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.Size = New System.Drawing.Size(77, 25)
        Me.cmdInfo.TabIndex = 28
        Me.cmdInfo.TabStop = False
        Me.cmdInfo.Text = "Info"
        Me.cmdInfo.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Cross
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Black
        Me.cmdClose.Location = New System.Drawing.Point(660, 174)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(77, 25)
        Me.cmdClose.TabIndex = 29
        Me.cmdClose.TabStop = False
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'CKey1
        '
        Me.CKey1.ForeColor = System.Drawing.Color.Black
        Me.CKey1.Location = New System.Drawing.Point(573, 201)
        Me.CKey1.Name = "CKey1"
        Me.CKey1.Size = New System.Drawing.Size(171, 97)
        Me.CKey1.TabIndex = 24
        Me.CKey1.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(754, 382)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdInfo)
        Me.Controls.Add(Me.lblTool)
        Me.Controls.Add(Me.cmdCopy)
        Me.Controls.Add(Me.cmdPaste)
        Me.Controls.Add(Me.CKey1)
        Me.Controls.Add(Me.cmdSwitch)
        Me.Controls.Add(Me.lblES)
        Me.Controls.Add(Me.cmdS4)
        Me.Controls.Add(Me.cmdS3)
        Me.Controls.Add(Me.cmdS2)
        Me.Controls.Add(Me.cmdS1)
        Me.Controls.Add(Me.lblPrgDef)
        Me.Controls.Add(Me.lblRmnDef)
        Me.Controls.Add(Me.lblDefUsed)
        Me.Controls.Add(Me.lblPrg)
        Me.Controls.Add(Me.cmdClr)
        Me.Controls.Add(Me.lblRmn)
        Me.Controls.Add(Me.lblUsed)
        Me.Controls.Add(Me.cmdDec)
        Me.Controls.Add(Me.cmdDO)
        Me.Controls.Add(Me.rtbOUT)
        Me.Controls.Add(Me.rtbIN)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "NumberMe - ENCRYPT MODE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtbOUT As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbIN As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdDO As System.Windows.Forms.Button
    Friend WithEvents timS As System.Windows.Forms.Timer
    Friend WithEvents cmdDec As System.Windows.Forms.Button
    Friend WithEvents lblUsed As System.Windows.Forms.Label
    Friend WithEvents lblRmn As System.Windows.Forms.Label
    Friend WithEvents cmdClr As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lblPrg As System.Windows.Forms.Label
    Friend WithEvents lblDefUsed As System.Windows.Forms.Label
    Friend WithEvents lblRmnDef As System.Windows.Forms.Label
    Friend WithEvents lblPrgDef As System.Windows.Forms.Label
    Friend WithEvents lblES As System.Windows.Forms.Label
    Friend WithEvents cmdS1 As System.Windows.Forms.Button
    Friend WithEvents cmdS2 As System.Windows.Forms.Button
    Friend WithEvents cmdS4 As System.Windows.Forms.Button
    Friend WithEvents cmdS3 As System.Windows.Forms.Button
    Friend WithEvents rsBar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents cmdSwitch As System.Windows.Forms.Button
    Friend WithEvents CKey1 As NumberMe.cKey
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents cmdCopy As System.Windows.Forms.Button
    Friend WithEvents cmdPaste As System.Windows.Forms.Button
    Friend WithEvents lblTool As System.Windows.Forms.Label
    Friend WithEvents cmdInfo As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents ToolT As System.Windows.Forms.ToolTip

End Class
