<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTutorial3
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
        Me.lblLesson.Size = New System.Drawing.Size(476, 290)
        Me.lblLesson.TabIndex = 0
        Me.lblLesson.Text = "Matched grip: both hands hold their sticks the same way, palms facing down. It is the " &
            "grip most drummers use on the drum set." & vbCrLf & vbCrLf &
            "Traditional grip: the right hand holds its stick as in matched grip, but the left " &
            "stick rests in the web between the thumb and the index finger, with the palm turned " &
            "up, and lies across the ring finger. It comes from marching drummers, whose snare " &
            "drum hung at a slant." & vbCrLf & vbCrLf &
            "The fulcrum: the point on which the stick pivots. Hold the stick about a third of the " &
            "way up from its butt end, between the thumb and the index finger (some drummers use " &
            "the middle finger). The other fingers wrap loosely around the stick to guide it; " &
            "they do not squeeze it." & vbCrLf & vbCrLf &
            "Let the stick rebound: strike the head and let the stick bounce back up by itself, " &
            "instead of pressing it into the drum. A relaxed grip lets the rebound do much of the " &
            "work, gives a fuller sound and spares the wrists."
        '
        'frmTutorial3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 314)
        Me.Controls.Add(Me.lblLesson)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmTutorial3"
        Me.Text = "Tutorial 3: Holding Drum-Sticks"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLesson As System.Windows.Forms.Label

End Class
