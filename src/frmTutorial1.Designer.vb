<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTutorial1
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
        Me.lblLesson.Text = "Bass drum: the largest drum of the kit. It lies on its side on the floor and is " &
            "played with a foot pedal, usually by the right foot, whose beater strikes the head. " &
            "It gives the deep, low pulse of the beat." & vbCrLf & vbCrLf &
            "Snare drum: the drum between the drummer's knees. Wires called snares are stretched " &
            "across its bottom head and buzz against it, giving a sharp, crisp crack. It is played " &
            "with the sticks and most often marks the backbeat on counts 2 and 4." & vbCrLf & vbCrLf &
            "Toms (tom-toms): smaller drums without snares, usually mounted above the bass drum. " &
            "Each is tuned to its own pitch, high to low. They are struck with the sticks, mostly " &
            "in fills that lead from one part of a song to the next." & vbCrLf & vbCrLf &
            "Floor tom: the largest and deepest tom. It stands on its own legs on the floor, to " &
            "the drummer's right on a right-handed kit. It is played with the sticks in fills, and " &
            "sometimes in place of the hi-hat for a heavier groove."
        '
        'frmTutorial1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 314)
        Me.Controls.Add(Me.lblLesson)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmTutorial1"
        Me.Text = "Tutorial 1: Drums"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLesson As System.Windows.Forms.Label

End Class
