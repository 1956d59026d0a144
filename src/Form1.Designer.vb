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
        Me.checksavefile = New System.Windows.Forms.CheckBox()
        Me.cmde = New System.Windows.Forms.Button()
        Me.cmdd = New System.Windows.Forms.Button()
        Me.cmdselect = New System.Windows.Forms.Button()
        Me.cmdview = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HELPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABOUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.READMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PASSWORDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SUBMITPASSWORDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtbox_path = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OPTIONSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SELECTFILEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'checksavefile
        '
        Me.checksavefile.AutoSize = True
        Me.checksavefile.Location = New System.Drawing.Point(253, 27)
        Me.checksavefile.Name = "checksavefile"
        Me.checksavefile.Size = New System.Drawing.Size(95, 17)
        Me.checksavefile.TabIndex = 3
        Me.checksavefile.Text = "Save File Path"
        Me.checksavefile.UseVisualStyleBackColor = True
        '
        'cmde
        '
        Me.cmde.Enabled = False
        Me.cmde.Location = New System.Drawing.Point(24, 69)
        Me.cmde.Name = "cmde"
        Me.cmde.Size = New System.Drawing.Size(324, 23)
        Me.cmde.TabIndex = 4
        Me.cmde.Text = "ENCODE"
        Me.cmde.UseVisualStyleBackColor = True
        '
        'cmdd
        '
        Me.cmdd.Enabled = False
        Me.cmdd.Location = New System.Drawing.Point(24, 108)
        Me.cmdd.Name = "cmdd"
        Me.cmdd.Size = New System.Drawing.Size(324, 23)
        Me.cmdd.TabIndex = 5
        Me.cmdd.Text = "DECODE"
        Me.cmdd.UseVisualStyleBackColor = True
        '
        'cmdselect
        '
        Me.cmdselect.Location = New System.Drawing.Point(392, 69)
        Me.cmdselect.Name = "cmdselect"
        Me.cmdselect.Size = New System.Drawing.Size(260, 23)
        Me.cmdselect.TabIndex = 6
        Me.cmdselect.Text = "SELECT FILE"
        Me.cmdselect.UseVisualStyleBackColor = True
        '
        'cmdview
        '
        Me.cmdview.Enabled = False
        Me.cmdview.Location = New System.Drawing.Point(700, 69)
        Me.cmdview.Name = "cmdview"
        Me.cmdview.Size = New System.Drawing.Size(260, 23)
        Me.cmdview.TabIndex = 7
        Me.cmdview.Text = "VIEW FILE"
        Me.cmdview.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(389, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Path Selected:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HELPToolStripMenuItem, Me.PASSWORDToolStripMenuItem, Me.OPTIONSToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(985, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HELPToolStripMenuItem
        '
        Me.HELPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABOUTToolStripMenuItem, Me.READMEToolStripMenuItem})
        Me.HELPToolStripMenuItem.Name = "HELPToolStripMenuItem"
        Me.HELPToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.HELPToolStripMenuItem.Text = "HELP"
        '
        'ABOUTToolStripMenuItem
        '
        Me.ABOUTToolStripMenuItem.Name = "ABOUTToolStripMenuItem"
        Me.ABOUTToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ABOUTToolStripMenuItem.Text = "ABOUT"
        '
        'READMEToolStripMenuItem
        '
        Me.READMEToolStripMenuItem.Name = "READMEToolStripMenuItem"
        Me.READMEToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.READMEToolStripMenuItem.Text = "README"
        '
        'PASSWORDToolStripMenuItem
        '
        Me.PASSWORDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SUBMITPASSWORDToolStripMenuItem})
        Me.PASSWORDToolStripMenuItem.Name = "PASSWORDToolStripMenuItem"
        Me.PASSWORDToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.PASSWORDToolStripMenuItem.Text = "PASSWORD"
        '
        'SUBMITPASSWORDToolStripMenuItem
        '
        Me.SUBMITPASSWORDToolStripMenuItem.Name = "SUBMITPASSWORDToolStripMenuItem"
        Me.SUBMITPASSWORDToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SUBMITPASSWORDToolStripMenuItem.Text = "SUBMIT PASSWORD"
        '
        'txtbox_path
        '
        Me.txtbox_path.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbox_path.Location = New System.Drawing.Point(24, 178)
        Me.txtbox_path.Multiline = True
        Me.txtbox_path.Name = "txtbox_path"
        Me.txtbox_path.ReadOnly = True
        Me.txtbox_path.Size = New System.Drawing.Size(936, 49)
        Me.txtbox_path.TabIndex = 12
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OPTIONSToolStripMenuItem
        '
        Me.OPTIONSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SELECTFILEToolStripMenuItem})
        Me.OPTIONSToolStripMenuItem.Name = "OPTIONSToolStripMenuItem"
        Me.OPTIONSToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.OPTIONSToolStripMenuItem.Text = "OPTIONS"
        '
        'SELECTFILEToolStripMenuItem
        '
        Me.SELECTFILEToolStripMenuItem.Name = "SELECTFILEToolStripMenuItem"
        Me.SELECTFILEToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SELECTFILEToolStripMenuItem.Text = "SELECT FILE"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 249)
        Me.Controls.Add(Me.txtbox_path)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdview)
        Me.Controls.Add(Me.cmdselect)
        Me.Controls.Add(Me.cmdd)
        Me.Controls.Add(Me.cmde)
        Me.Controls.Add(Me.checksavefile)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "BULLET PROOF 3.1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents checksavefile As CheckBox
    Friend WithEvents cmde As Button
    Friend WithEvents cmdd As Button
    Friend WithEvents cmdselect As Button
    Friend WithEvents cmdview As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents HELPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ABOUTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents READMEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txtbox_path As TextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents PASSWORDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SUBMITPASSWORDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OPTIONSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SELECTFILEToolStripMenuItem As ToolStripMenuItem
End Class
