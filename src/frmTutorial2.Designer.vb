<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTutorial2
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
        Me.lblLesson.Text = "Hi-hat: a pair of cymbals on a stand, one facing the other, opened and closed by a " &
            "foot pedal, usually the left foot. Struck with a stick while closed, it gives a short, " &
            "tight ""chick""; struck while open, it rings and sizzles. Pressing the pedal alone " &
            "claps the two together. It usually keeps the steady pulse of the beat." & vbCrLf & vbCrLf &
            "Crash cymbal: a thin cymbal that gives a loud, bright burst which quickly dies away. " &
            "It is struck on its edge with the shoulder of the stick, often together with the " &
            "bass drum, to accent the start of a section or the end of a fill." & vbCrLf & vbCrLf &
            "Ride cymbal: the largest and heaviest cymbal of the kit. Played on its surface with " &
            "the tip of the stick, it gives a clear ""ping"" over a ringing wash and keeps a steady " &
            "pattern, as the hi-hat does. Struck on its raised centre, the bell, it gives a sharper, " &
            "bell-like tone."
        '
        'frmTutorial2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.Controls.Add(Me.lblLesson)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmTutorial2"
        Me.Text = "Tutorial 2: Cymbals"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLesson As System.Windows.Forms.Label

End Class
