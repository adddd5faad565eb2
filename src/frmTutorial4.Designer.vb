<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTutorial4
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
        Me.lblLesson = New System.Windows.Forms.Label
        Me.lblTab = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblLesson
        '
        Me.lblLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLesson.Location = New System.Drawing.Point(12, 12)
        Me.lblLesson.Name = "lblLesson"
        Me.lblLesson.Size = New System.Drawing.Size(476, 200)
        Me.lblLesson.TabIndex = 0
        Me.lblLesson.Text = "A drum tab writes a beat down as text. Each line is one part of the kit, named at its " &
            "left: HH for the hi-hat, SD for the snare drum and BD for the bass drum (C for crash, " &
            "R for ride, T for a tom and FT for the floor tom are also common)." & vbCrLf & vbCrLf &
            "Read the lines from left to right, all at the same time. Each character is one step " &
            "of time, and the counts of the beat are written above the lines. An x marks a " &
            "cymbal struck, such as the hi-hat; an o marks a drum struck; a - means that part " &
            "rests. The | marks divide the bars." & vbCrLf & vbCrLf &
            "Below is a basic rock beat in 4/4, one bar long: the hi-hat plays on every count " &
            "(1 + 2 + 3 + 4 +, eighth notes), the bass drum on 1 and 3, and the snare drum on the " &
            "backbeat, 2 and 4. Play it slowly and repeat it until it feels even."
        '
        'lblTab
        '
        Me.lblTab.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTab.Location = New System.Drawing.Point(12, 220)
        Me.lblTab.Name = "lblTab"
        Me.lblTab.Size = New System.Drawing.Size(476, 68)
        Me.lblTab.TabIndex = 1
        Me.lblTab.Text = "     1 + 2 + 3 + 4 +" & vbCrLf &
            "HH  |x-x-x-x-x-x-x-x-|" & vbCrLf &
            "SD  |----o-------o---|" & vbCrLf &
            "BD  |o-------o-------|"
        '
        'frmTutorial4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.Controls.Add(Me.lblTab)
        Me.Controls.Add(Me.lblLesson)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmTutorial4"
        Me.Text = "Tutorial 4: Beats and Tabs"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLesson As System.Windows.Forms.Label
    Friend WithEvents lblTab As System.Windows.Forms.Label

End Class
