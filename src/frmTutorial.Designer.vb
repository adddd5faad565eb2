<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTutorial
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
        Me.components = New System.ComponentModel.Container
        Me.ProgramToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.TutorialsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial1ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial2ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial3ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial4ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial5ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AssessmentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VirtualTutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TutorialsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial4ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial5ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AssessmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualTutorialToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TutorialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuizzesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualTutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnVisualTutorial = New System.Windows.Forms.Button
        Me.btnTutorial1 = New System.Windows.Forms.Button
        Me.btnTutorial2 = New System.Windows.Forms.Button
        Me.btnTutorial3 = New System.Windows.Forms.Button
        Me.btnTutorial4 = New System.Windows.Forms.Button
        Me.btnTutorial5 = New System.Windows.Forms.Button
        Me.btnAssessment = New System.Windows.Forms.Button
        Me.Tutorial4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ProgramToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.TutorialsToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial1ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial2ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial3ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial4ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial5ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.AssessmentToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualTutorialToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.TutorialsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial1ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial2ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial3ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial4ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Tutorial5ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.AssessmentToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualTutorialToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.lblPrompt = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgramToolStripMenuItem2
        '
        Me.ProgramToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TutorialsToolStripMenuItem2, Me.AssessmentToolStripMenuItem1, Me.VirtualTutorialToolStripMenuItem, Me.ExitToolStripMenuItem2})
        Me.ProgramToolStripMenuItem2.Name = "ProgramToolStripMenuItem2"
        Me.ProgramToolStripMenuItem2.Size = New System.Drawing.Size(65, 20)
        Me.ProgramToolStripMenuItem2.Text = "Program"
        '
        'TutorialsToolStripMenuItem2
        '
        Me.TutorialsToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tutorial1ToolStripMenuItem2, Me.Tutorial2ToolStripMenuItem2, Me.Tutorial3ToolStripMenuItem2, Me.Tutorial4ToolStripMenuItem2, Me.Tutorial5ToolStripMenuItem2})
        Me.TutorialsToolStripMenuItem2.Name = "TutorialsToolStripMenuItem2"
        Me.TutorialsToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.TutorialsToolStripMenuItem2.Text = "Tutorials"
        '
        'Tutorial1ToolStripMenuItem2
        '
        Me.Tutorial1ToolStripMenuItem2.Name = "Tutorial1ToolStripMenuItem2"
        Me.Tutorial1ToolStripMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial1ToolStripMenuItem2.Text = "Tutorial 1"
        '
        'Tutorial2ToolStripMenuItem2
        '
        Me.Tutorial2ToolStripMenuItem2.Name = "Tutorial2ToolStripMenuItem2"
        Me.Tutorial2ToolStripMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial2ToolStripMenuItem2.Text = "Tutorial 2"
        '
        'Tutorial3ToolStripMenuItem2
        '
        Me.Tutorial3ToolStripMenuItem2.Name = "Tutorial3ToolStripMenuItem2"
        Me.Tutorial3ToolStripMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial3ToolStripMenuItem2.Text = "Tutorial 3"
        '
        'Tutorial4ToolStripMenuItem2
        '
        Me.Tutorial4ToolStripMenuItem2.Name = "Tutorial4ToolStripMenuItem2"
        Me.Tutorial4ToolStripMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial4ToolStripMenuItem2.Text = "Tutorial 4"
        '
        'Tutorial5ToolStripMenuItem2
        '
        Me.Tutorial5ToolStripMenuItem2.Name = "Tutorial5ToolStripMenuItem2"
        Me.Tutorial5ToolStripMenuItem2.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial5ToolStripMenuItem2.Text = "Tutorial 5"
        '
        'AssessmentToolStripMenuItem1
        '
        Me.AssessmentToolStripMenuItem1.Name = "AssessmentToolStripMenuItem1"
        Me.AssessmentToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AssessmentToolStripMenuItem1.Text = "Assessment"
        '
        'VirtualTutorialToolStripMenuItem
        '
        Me.VirtualTutorialToolStripMenuItem.Name = "VirtualTutorialToolStripMenuItem"
        Me.VirtualTutorialToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.VirtualTutorialToolStripMenuItem.Text = "Virtual Tutorial"
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem2.Text = "Exit"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem2})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem2.Text = "About"
        '
        'ProgramToolStripMenuItem1
        '
        Me.ProgramToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TutorialsToolStripMenuItem1, Me.AssessmentToolStripMenuItem, Me.VisualTutorialToolStripMenuItem1, Me.ExitToolStripMenuItem1})
        Me.ProgramToolStripMenuItem1.Name = "ProgramToolStripMenuItem1"
        Me.ProgramToolStripMenuItem1.Size = New System.Drawing.Size(65, 20)
        Me.ProgramToolStripMenuItem1.Text = "Program"
        '
        'TutorialsToolStripMenuItem1
        '
        Me.TutorialsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tutorial1ToolStripMenuItem1, Me.Tutorial2ToolStripMenuItem1, Me.Tutorial3ToolStripMenuItem1, Me.Tutorial4ToolStripMenuItem1, Me.Tutorial5ToolStripMenuItem1})
        Me.TutorialsToolStripMenuItem1.Name = "TutorialsToolStripMenuItem1"
        Me.TutorialsToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.TutorialsToolStripMenuItem1.Text = "Tutorials"
        '
        'Tutorial1ToolStripMenuItem1
        '
        Me.Tutorial1ToolStripMenuItem1.Name = "Tutorial1ToolStripMenuItem1"
        Me.Tutorial1ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial1ToolStripMenuItem1.Text = "Tutorial 1"
        '
        'Tutorial2ToolStripMenuItem1
        '
        Me.Tutorial2ToolStripMenuItem1.Name = "Tutorial2ToolStripMenuItem1"
        Me.Tutorial2ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial2ToolStripMenuItem1.Text = "Tutorial 2"
        '
        'Tutorial3ToolStripMenuItem1
        '
        Me.Tutorial3ToolStripMenuItem1.Name = "Tutorial3ToolStripMenuItem1"
        Me.Tutorial3ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial3ToolStripMenuItem1.Text = "Tutorial 3"
        '
        'Tutorial4ToolStripMenuItem1
        '
        Me.Tutorial4ToolStripMenuItem1.Name = "Tutorial4ToolStripMenuItem1"
        Me.Tutorial4ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial4ToolStripMenuItem1.Text = "Tutorial 4"
        '
        'Tutorial5ToolStripMenuItem1
        '
        Me.Tutorial5ToolStripMenuItem1.Name = "Tutorial5ToolStripMenuItem1"
        Me.Tutorial5ToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial5ToolStripMenuItem1.Text = "Tutorial 5"
        '
        'AssessmentToolStripMenuItem
        '
        Me.AssessmentToolStripMenuItem.Name = "AssessmentToolStripMenuItem"
        Me.AssessmentToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.AssessmentToolStripMenuItem.Text = "Assessment"
        '
        'VisualTutorialToolStripMenuItem1
        '
        Me.VisualTutorialToolStripMenuItem1.Name = "VisualTutorialToolStripMenuItem1"
        Me.VisualTutorialToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.VisualTutorialToolStripMenuItem1.Text = "Visual Tutorial"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ProgramToolStripMenuItem.Text = "Program"
        '
        'TutorialsToolStripMenuItem
        '
        Me.TutorialsToolStripMenuItem.Name = "TutorialsToolStripMenuItem"
        Me.TutorialsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TutorialsToolStripMenuItem.Text = "Tutorials"
        '
        'Tutorial1ToolStripMenuItem
        '
        Me.Tutorial1ToolStripMenuItem.Name = "Tutorial1ToolStripMenuItem"
        Me.Tutorial1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Tutorial1ToolStripMenuItem.Text = "Tutorial 1"
        '
        'Tutorial2ToolStripMenuItem
        '
        Me.Tutorial2ToolStripMenuItem.Name = "Tutorial2ToolStripMenuItem"
        Me.Tutorial2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Tutorial2ToolStripMenuItem.Text = "Tutorial 2"
        '
        'Tutorial3ToolStripMenuItem
        '
        Me.Tutorial3ToolStripMenuItem.Name = "Tutorial3ToolStripMenuItem"
        Me.Tutorial3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Tutorial3ToolStripMenuItem.Text = "Tutorial 3"
        '
        'QuizzesToolStripMenuItem
        '
        Me.QuizzesToolStripMenuItem.Name = "QuizzesToolStripMenuItem"
        Me.QuizzesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.QuizzesToolStripMenuItem.Text = "Assessment"
        '
        'VisualTutorialToolStripMenuItem
        '
        Me.VisualTutorialToolStripMenuItem.Name = "VisualTutorialToolStripMenuItem"
        Me.VisualTutorialToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.VisualTutorialToolStripMenuItem.Text = "Visual Tutorial"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'btnVisualTutorial
        '
        Me.btnVisualTutorial.BackColor = System.Drawing.Color.Transparent
        Me.btnVisualTutorial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVisualTutorial.FlatAppearance.BorderSize = 0
        Me.btnVisualTutorial.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnVisualTutorial.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVisualTutorial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVisualTutorial.Font = New System.Drawing.Font("Impact", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisualTutorial.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btnVisualTutorial.Location = New System.Drawing.Point(140, 306)
        Me.btnVisualTutorial.Name = "btnVisualTutorial"
        Me.btnVisualTutorial.Size = New System.Drawing.Size(188, 98)
        Me.btnVisualTutorial.TabIndex = 27
        Me.btnVisualTutorial.Text = "DRUM-SET  TUTORIAL"
        Me.ToolTip1.SetToolTip(Me.btnVisualTutorial, "Visual Tutorial: The Best Part!")
        Me.btnVisualTutorial.UseVisualStyleBackColor = False
        '
        'btnTutorial1
        '
        Me.btnTutorial1.BackColor = System.Drawing.Color.Transparent
        Me.btnTutorial1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTutorial1.FlatAppearance.BorderSize = 0
        Me.btnTutorial1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTutorial1.ForeColor = System.Drawing.Color.Transparent
        Me.btnTutorial1.Location = New System.Drawing.Point(42, 111)
        Me.btnTutorial1.Name = "btnTutorial1"
        Me.btnTutorial1.Size = New System.Drawing.Size(154, 92)
        Me.btnTutorial1.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.btnTutorial1, "Tutorial 1: Drums")
        Me.btnTutorial1.UseVisualStyleBackColor = False
        '
        'btnTutorial2
        '
        Me.btnTutorial2.BackColor = System.Drawing.Color.Transparent
        Me.btnTutorial2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTutorial2.FlatAppearance.BorderSize = 0
        Me.btnTutorial2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTutorial2.ForeColor = System.Drawing.Color.Transparent
        Me.btnTutorial2.Location = New System.Drawing.Point(312, 146)
        Me.btnTutorial2.Name = "btnTutorial2"
        Me.btnTutorial2.Size = New System.Drawing.Size(185, 57)
        Me.btnTutorial2.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.btnTutorial2, "Tutorial 2: Cymbals")
        Me.btnTutorial2.UseVisualStyleBackColor = False
        '
        'btnTutorial3
        '
        Me.btnTutorial3.BackColor = System.Drawing.Color.Transparent
        Me.btnTutorial3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTutorial3.FlatAppearance.BorderSize = 0
        Me.btnTutorial3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTutorial3.ForeColor = System.Drawing.Color.Transparent
        Me.btnTutorial3.Location = New System.Drawing.Point(51, 222)
        Me.btnTutorial3.Name = "btnTutorial3"
        Me.btnTutorial3.Size = New System.Drawing.Size(136, 68)
        Me.btnTutorial3.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.btnTutorial3, "Tutorial 3: Holding Drum-Sticks")
        Me.btnTutorial3.UseVisualStyleBackColor = False
        '
        'btnTutorial4
        '
        Me.btnTutorial4.BackColor = System.Drawing.Color.Transparent
        Me.btnTutorial4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTutorial4.FlatAppearance.BorderSize = 0
        Me.btnTutorial4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTutorial4.ForeColor = System.Drawing.Color.Transparent
        Me.btnTutorial4.Location = New System.Drawing.Point(292, 247)
        Me.btnTutorial4.Name = "btnTutorial4"
        Me.btnTutorial4.Size = New System.Drawing.Size(121, 53)
        Me.btnTutorial4.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.btnTutorial4, "Tutorial 4: Beats and Tabs")
        Me.btnTutorial4.UseVisualStyleBackColor = False
        '
        'btnTutorial5
        '
        Me.btnTutorial5.BackColor = System.Drawing.Color.Transparent
        Me.btnTutorial5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTutorial5.FlatAppearance.BorderSize = 0
        Me.btnTutorial5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTutorial5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTutorial5.ForeColor = System.Drawing.Color.Transparent
        Me.btnTutorial5.Location = New System.Drawing.Point(427, 231)
        Me.btnTutorial5.Name = "btnTutorial5"
        Me.btnTutorial5.Size = New System.Drawing.Size(128, 69)
        Me.btnTutorial5.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.btnTutorial5, "Tutorial 5: Time Signatures")
        Me.btnTutorial5.UseVisualStyleBackColor = False
        '
        'btnAssessment
        '
        Me.btnAssessment.BackColor = System.Drawing.Color.Transparent
        Me.btnAssessment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAssessment.FlatAppearance.BorderSize = 0
        Me.btnAssessment.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAssessment.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAssessment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAssessment.ForeColor = System.Drawing.Color.Transparent
        Me.btnAssessment.Location = New System.Drawing.Point(212, 122)
        Me.btnAssessment.Name = "btnAssessment"
        Me.btnAssessment.Size = New System.Drawing.Size(74, 158)
        Me.btnAssessment.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.btnAssessment, "Assessment: Are You Man Enough?")
        Me.btnAssessment.UseVisualStyleBackColor = False
        '
        'Tutorial4ToolStripMenuItem
        '
        Me.Tutorial4ToolStripMenuItem.Name = "Tutorial4ToolStripMenuItem"
        Me.Tutorial4ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Tutorial4ToolStripMenuItem.Text = "Tutorial 4"
        '
        'Tutorial5ToolStripMenuItem
        '
        Me.Tutorial5ToolStripMenuItem.Name = "Tutorial5ToolStripMenuItem"
        Me.Tutorial5ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Tutorial5ToolStripMenuItem.Text = "Tutorial 5"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem4, Me.HelpToolStripMenuItem4})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(547, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ProgramToolStripMenuItem4
        '
        Me.ProgramToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TutorialsToolStripMenuItem4, Me.AssessmentToolStripMenuItem3, Me.VisualTutorialToolStripMenuItem2, Me.ExitToolStripMenuItem4})
        Me.ProgramToolStripMenuItem4.Name = "ProgramToolStripMenuItem4"
        Me.ProgramToolStripMenuItem4.Size = New System.Drawing.Size(65, 20)
        Me.ProgramToolStripMenuItem4.Text = "Program"
        '
        'TutorialsToolStripMenuItem4
        '
        Me.TutorialsToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tutorial1ToolStripMenuItem4, Me.Tutorial2ToolStripMenuItem4, Me.Tutorial3ToolStripMenuItem4, Me.Tutorial4ToolStripMenuItem4, Me.Tutorial5ToolStripMenuItem4})
        Me.TutorialsToolStripMenuItem4.Name = "TutorialsToolStripMenuItem4"
        Me.TutorialsToolStripMenuItem4.Size = New System.Drawing.Size(149, 22)
        Me.TutorialsToolStripMenuItem4.Text = "Tutorials"
        '
        'Tutorial1ToolStripMenuItem4
        '
        Me.Tutorial1ToolStripMenuItem4.Name = "Tutorial1ToolStripMenuItem4"
        Me.Tutorial1ToolStripMenuItem4.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial1ToolStripMenuItem4.Text = "Tutorial 1"
        '
        'Tutorial2ToolStripMenuItem4
        '
        Me.Tutorial2ToolStripMenuItem4.Name = "Tutorial2ToolStripMenuItem4"
        Me.Tutorial2ToolStripMenuItem4.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial2ToolStripMenuItem4.Text = "Tutorial 2"
        '
        'Tutorial3ToolStripMenuItem4
        '
        Me.Tutorial3ToolStripMenuItem4.Name = "Tutorial3ToolStripMenuItem4"
        Me.Tutorial3ToolStripMenuItem4.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial3ToolStripMenuItem4.Text = "Tutorial 3"
        '
        'Tutorial4ToolStripMenuItem4
        '
        Me.Tutorial4ToolStripMenuItem4.Name = "Tutorial4ToolStripMenuItem4"
        Me.Tutorial4ToolStripMenuItem4.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial4ToolStripMenuItem4.Text = "Tutorial 4"
        '
        'Tutorial5ToolStripMenuItem4
        '
        Me.Tutorial5ToolStripMenuItem4.Name = "Tutorial5ToolStripMenuItem4"
        Me.Tutorial5ToolStripMenuItem4.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial5ToolStripMenuItem4.Text = "Tutorial 5"
        '
        'AssessmentToolStripMenuItem3
        '
        Me.AssessmentToolStripMenuItem3.Name = "AssessmentToolStripMenuItem3"
        Me.AssessmentToolStripMenuItem3.Size = New System.Drawing.Size(149, 22)
        Me.AssessmentToolStripMenuItem3.Text = "Assessment"
        '
        'VisualTutorialToolStripMenuItem2
        '
        Me.VisualTutorialToolStripMenuItem2.Name = "VisualTutorialToolStripMenuItem2"
        Me.VisualTutorialToolStripMenuItem2.Size = New System.Drawing.Size(149, 22)
        Me.VisualTutorialToolStripMenuItem2.Text = "Visual Tutorial"
        '
        'ExitToolStripMenuItem4
        '
        Me.ExitToolStripMenuItem4.Name = "ExitToolStripMenuItem4"
        Me.ExitToolStripMenuItem4.Size = New System.Drawing.Size(149, 22)
        Me.ExitToolStripMenuItem4.Text = "Exit"
        '
        'HelpToolStripMenuItem4
        '
        Me.HelpToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem4})
        Me.HelpToolStripMenuItem4.Name = "HelpToolStripMenuItem4"
        Me.HelpToolStripMenuItem4.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem4.Text = "Help"
        '
        'AboutToolStripMenuItem4
        '
        Me.AboutToolStripMenuItem4.Name = "AboutToolStripMenuItem4"
        Me.AboutToolStripMenuItem4.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem4.Text = "About"
        '
        'ProgramToolStripMenuItem3
        '
        Me.ProgramToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TutorialsToolStripMenuItem3, Me.AssessmentToolStripMenuItem2, Me.VisualTutorialToolStripMenuItem3, Me.ExitToolStripMenuItem3})
        Me.ProgramToolStripMenuItem3.Name = "ProgramToolStripMenuItem3"
        Me.ProgramToolStripMenuItem3.Size = New System.Drawing.Size(65, 20)
        Me.ProgramToolStripMenuItem3.Text = "Program"
        '
        'TutorialsToolStripMenuItem3
        '
        Me.TutorialsToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tutorial1ToolStripMenuItem3, Me.Tutorial2ToolStripMenuItem3, Me.Tutorial3ToolStripMenuItem3, Me.Tutorial4ToolStripMenuItem3, Me.Tutorial5ToolStripMenuItem3})
        Me.TutorialsToolStripMenuItem3.Name = "TutorialsToolStripMenuItem3"
        Me.TutorialsToolStripMenuItem3.Size = New System.Drawing.Size(149, 22)
        Me.TutorialsToolStripMenuItem3.Text = "Tutorials"
        '
        'Tutorial1ToolStripMenuItem3
        '
        Me.Tutorial1ToolStripMenuItem3.Name = "Tutorial1ToolStripMenuItem3"
        Me.Tutorial1ToolStripMenuItem3.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial1ToolStripMenuItem3.Text = "Tutorial 1"
        '
        'Tutorial2ToolStripMenuItem3
        '
        Me.Tutorial2ToolStripMenuItem3.Name = "Tutorial2ToolStripMenuItem3"
        Me.Tutorial2ToolStripMenuItem3.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial2ToolStripMenuItem3.Text = "Tutorial 2"
        '
        'Tutorial3ToolStripMenuItem3
        '
        Me.Tutorial3ToolStripMenuItem3.Name = "Tutorial3ToolStripMenuItem3"
        Me.Tutorial3ToolStripMenuItem3.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial3ToolStripMenuItem3.Text = "Tutorial 3"
        '
        'Tutorial4ToolStripMenuItem3
        '
        Me.Tutorial4ToolStripMenuItem3.Name = "Tutorial4ToolStripMenuItem3"
        Me.Tutorial4ToolStripMenuItem3.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial4ToolStripMenuItem3.Text = "Tutorial 4"
        '
        'Tutorial5ToolStripMenuItem3
        '
        Me.Tutorial5ToolStripMenuItem3.Name = "Tutorial5ToolStripMenuItem3"
        Me.Tutorial5ToolStripMenuItem3.Size = New System.Drawing.Size(124, 22)
        Me.Tutorial5ToolStripMenuItem3.Text = "Tutorial 5"
        '
        'AssessmentToolStripMenuItem2
        '
        Me.AssessmentToolStripMenuItem2.Name = "AssessmentToolStripMenuItem2"
        Me.AssessmentToolStripMenuItem2.Size = New System.Drawing.Size(149, 22)
        Me.AssessmentToolStripMenuItem2.Text = "Assessment"
        '
        'VisualTutorialToolStripMenuItem3
        '
        Me.VisualTutorialToolStripMenuItem3.Name = "VisualTutorialToolStripMenuItem3"
        Me.VisualTutorialToolStripMenuItem3.Size = New System.Drawing.Size(149, 22)
        Me.VisualTutorialToolStripMenuItem3.Text = "Visual Tutorial"
        '
        'ExitToolStripMenuItem3
        '
        Me.ExitToolStripMenuItem3.Name = "ExitToolStripMenuItem3"
        Me.ExitToolStripMenuItem3.Size = New System.Drawing.Size(149, 22)
        Me.ExitToolStripMenuItem3.Text = "Exit"
        '
        'HelpToolStripMenuItem3
        '
        Me.HelpToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem3})
        Me.HelpToolStripMenuItem3.Name = "HelpToolStripMenuItem3"
        Me.HelpToolStripMenuItem3.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem3.Text = "Help"
        '
        'AboutToolStripMenuItem3
        '
        Me.AboutToolStripMenuItem3.Name = "AboutToolStripMenuItem3"
        Me.AboutToolStripMenuItem3.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem3.Text = "About"
        '
        'lblPrompt
        '
        Me.lblPrompt.BackColor = System.Drawing.Color.Transparent
        Me.lblPrompt.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrompt.Location = New System.Drawing.Point(467, 24)
        Me.lblPrompt.Name = "lblPrompt"
        Me.lblPrompt.Size = New System.Drawing.Size(82, 54)
        Me.lblPrompt.TabIndex = 20
        Me.lblPrompt.Text = "Click on the Different Components!"
        '
        'frmTutorial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Drummer
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(547, 462)
        Me.Controls.Add(Me.btnAssessment)
        Me.Controls.Add(Me.btnTutorial5)
        Me.Controls.Add(Me.btnTutorial4)
        Me.Controls.Add(Me.btnTutorial3)
        Me.Controls.Add(Me.btnTutorial2)
        Me.Controls.Add(Me.btnTutorial1)
        Me.Controls.Add(Me.btnVisualTutorial)
        Me.Controls.Add(Me.lblPrompt)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(563, 500)
        Me.MinimumSize = New System.Drawing.Size(563, 500)
        Me.Name = "frmTutorial"
        Me.Text = "Drum-Set Tutorial"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuizzesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualTutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Tutorial4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial4ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial5ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssessmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualTutorialToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial1ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial2ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial3ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial4ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial5ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssessmentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VirtualTutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ProgramToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial1ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial2ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial3ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial4ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial5ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssessmentToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualTutorialToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPrompt As System.Windows.Forms.Label
    Friend WithEvents btnVisualTutorial As System.Windows.Forms.Button
    Friend WithEvents ProgramToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialsToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial1ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial2ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial3ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial4ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tutorial5ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssessmentToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualTutorialToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnTutorial1 As System.Windows.Forms.Button
    Friend WithEvents btnTutorial2 As System.Windows.Forms.Button
    Friend WithEvents btnTutorial3 As System.Windows.Forms.Button
    Friend WithEvents btnTutorial4 As System.Windows.Forms.Button
    Friend WithEvents btnTutorial5 As System.Windows.Forms.Button
    Friend WithEvents btnAssessment As System.Windows.Forms.Button

End Class
