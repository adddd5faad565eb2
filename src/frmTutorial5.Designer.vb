<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTutorial5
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
        Me.SuspendLayout()
        '
        'lblLesson
        '
        Me.lblLesson.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLesson.Location = New System.Drawing.Point(12, 12)
        Me.lblLesson.Name = "lblLesson"
        Me.lblLesson.Size = New System.Drawing.Size(476, 276)
        Me.lblLesson.TabIndex = 0
        Me.lblLesson.Text = "A time signature is written at the start of a piece as two numbers, one above the " &
            "other. The top number tells how many beats are in each bar (measure). The bottom " &
            "number tells which note counts as one beat: 4 means a quarter note, 8 an eighth " &
            "note and 2 a half note." & vbCrLf & vbCrLf &
            "4/4: four quarter-note beats in each bar, counted 1 2 3 4. It is so common that it " &
            "is also called common time; most rock, pop and blues is in 4/4." & vbCrLf & vbCrLf &
            "3/4: three quarter-note beats in each bar, counted 1 2 3, with the first beat the " &
            "strongest. It is the time of the waltz." & vbCrLf & vbCrLf &
            "6/8: six eighth notes in each bar, counted 1 2 3 4 5 6. They are felt in two groups " &
            "of three, so the bar has two main pulses, on 1 and on 4, each split in three. It " &
            "gives a rolling, swaying feel, heard in jigs and many ballads."
        '
        'frmTutorial5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.Controls.Add(Me.lblLesson)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmTutorial5"
        Me.Text = "Tutorial 5: Time Signatures"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLesson As System.Windows.Forms.Label

End Class
