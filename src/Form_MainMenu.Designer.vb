<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_MainMenu
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_MainMenu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenerationExpansionProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedulingProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntegratedProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseCaseStudyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenerationExpansionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchedulingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrignalVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimplifiedVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IntegratedModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IxtenorUniversityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SEPPProjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ContactsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(776, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.AddToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GenerationExpansionProblemToolStripMenuItem, Me.SchedulingProblemToolStripMenuItem, Me.IntegratedProblemToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'GenerationExpansionProblemToolStripMenuItem
        '
        Me.GenerationExpansionProblemToolStripMenuItem.Name = "GenerationExpansionProblemToolStripMenuItem"
        Me.GenerationExpansionProblemToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.GenerationExpansionProblemToolStripMenuItem.Text = "Generation Expansion Problem"
        '
        'SchedulingProblemToolStripMenuItem
        '
        Me.SchedulingProblemToolStripMenuItem.Name = "SchedulingProblemToolStripMenuItem"
        Me.SchedulingProblemToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SchedulingProblemToolStripMenuItem.Text = "Scheduling Problem"
        '
        'IntegratedProblemToolStripMenuItem
        '
        Me.IntegratedProblemToolStripMenuItem.Name = "IntegratedProblemToolStripMenuItem"
        Me.IntegratedProblemToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.IntegratedProblemToolStripMenuItem.Text = "Integrated Problem"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortugueseCaseStudyToolStripMenuItem})
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AddToolStripMenuItem.Text = "Add"
        '
        'PortugueseCaseStudyToolStripMenuItem
        '
        Me.PortugueseCaseStudyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GenerationExpansionToolStripMenuItem, Me.SchedulingToolStripMenuItem, Me.IntegratedModelToolStripMenuItem})
        Me.PortugueseCaseStudyToolStripMenuItem.Name = "PortugueseCaseStudyToolStripMenuItem"
        Me.PortugueseCaseStudyToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PortugueseCaseStudyToolStripMenuItem.Text = "Portuguese Case Study"
        '
        'GenerationExpansionToolStripMenuItem
        '
        Me.GenerationExpansionToolStripMenuItem.Name = "GenerationExpansionToolStripMenuItem"
        Me.GenerationExpansionToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.GenerationExpansionToolStripMenuItem.Text = "Generation Expansion Problem"
        '
        'SchedulingToolStripMenuItem
        '
        Me.SchedulingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrignalVersionToolStripMenuItem, Me.SimplifiedVersionToolStripMenuItem})
        Me.SchedulingToolStripMenuItem.Name = "SchedulingToolStripMenuItem"
        Me.SchedulingToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SchedulingToolStripMenuItem.Text = "Scheduling Problem"
        '
        'OrignalVersionToolStripMenuItem
        '
        Me.OrignalVersionToolStripMenuItem.Name = "OrignalVersionToolStripMenuItem"
        Me.OrignalVersionToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.OrignalVersionToolStripMenuItem.Text = "Orignal Version"
        '
        'SimplifiedVersionToolStripMenuItem
        '
        Me.SimplifiedVersionToolStripMenuItem.Name = "SimplifiedVersionToolStripMenuItem"
        Me.SimplifiedVersionToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.SimplifiedVersionToolStripMenuItem.Text = "Simplified Version"
        '
        'IntegratedModelToolStripMenuItem
        '
        Me.IntegratedModelToolStripMenuItem.Name = "IntegratedModelToolStripMenuItem"
        Me.IntegratedModelToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.IntegratedModelToolStripMenuItem.Text = "Integrated Model"
        '
        'ContactsToolStripMenuItem
        '
        Me.ContactsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IxtenorUniversityToolStripMenuItem, Me.DirectionsToolStripMenuItem})
        Me.ContactsToolStripMenuItem.Name = "ContactsToolStripMenuItem"
        Me.ContactsToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ContactsToolStripMenuItem.Text = "Contacts"
        '
        'IxtenorUniversityToolStripMenuItem
        '
        Me.IxtenorUniversityToolStripMenuItem.Name = "IxtenorUniversityToolStripMenuItem"
        Me.IxtenorUniversityToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.IxtenorUniversityToolStripMenuItem.Text = "Ixtenor University "
        '
        'DirectionsToolStripMenuItem
        '
        Me.DirectionsToolStripMenuItem.Name = "DirectionsToolStripMenuItem"
        Me.DirectionsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.DirectionsToolStripMenuItem.Text = "Directions"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SEPPProjectToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'SEPPProjectToolStripMenuItem
        '
        Me.SEPPProjectToolStripMenuItem.Name = "SEPPProjectToolStripMenuItem"
        Me.SEPPProjectToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.SEPPProjectToolStripMenuItem.Text = "SEPP Project"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Energy System Analysis Models"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(264, 227)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(272, 179)
        Me.PictureBox5.TabIndex = 6
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(304, 290)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(328, 214)
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(154, 259)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(172, 230)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(22, 59)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(722, 152)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Form_MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.YellowGreen
        Me.ClientSize = New System.Drawing.Size(776, 516)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sepp Models v1.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseCaseStudyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerationExpansionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchedulingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerationExpansionProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchedulingProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntegratedProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntegratedModelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IxtenorUniversityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SEPPProjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents OrignalVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimplifiedVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
