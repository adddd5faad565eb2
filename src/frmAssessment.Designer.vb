<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssessment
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
        Me.grpQuestion1 = New System.Windows.Forms.GroupBox
        Me.radAnswer1A = New System.Windows.Forms.RadioButton
        Me.radAnswer1B = New System.Windows.Forms.RadioButton
        Me.radAnswer1C = New System.Windows.Forms.RadioButton
        Me.grpQuestion2 = New System.Windows.Forms.GroupBox
        Me.radAnswer2A = New System.Windows.Forms.RadioButton
        Me.radAnswer2B = New System.Windows.Forms.RadioButton
        Me.radAnswer2C = New System.Windows.Forms.RadioButton
        Me.grpQuestion3 = New System.Windows.Forms.GroupBox
        Me.radAnswer3A = New System.Windows.Forms.RadioButton
        Me.radAnswer3B = New System.Windows.Forms.RadioButton
        Me.radAnswer3C = New System.Windows.Forms.RadioButton
        Me.grpQuestion4 = New System.Windows.Forms.GroupBox
        Me.radAnswer4A = New System.Windows.Forms.RadioButton
        Me.radAnswer4B = New System.Windows.Forms.RadioButton
        Me.radAnswer4C = New System.Windows.Forms.RadioButton
        Me.grpQuestion5 = New System.Windows.Forms.GroupBox
        Me.radAnswer5A = New System.Windows.Forms.RadioButton
        Me.radAnswer5B = New System.Windows.Forms.RadioButton
        Me.radAnswer5C = New System.Windows.Forms.RadioButton
        Me.btnSubmit = New System.Windows.Forms.Button
        Me.lblScore = New System.Windows.Forms.Label
        Me.grpQuestion1.SuspendLayout()
        Me.grpQuestion2.SuspendLayout()
        Me.grpQuestion3.SuspendLayout()
        Me.grpQuestion4.SuspendLayout()
        Me.grpQuestion5.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpQuestion1
        '
        Me.grpQuestion1.Controls.Add(Me.radAnswer1C)
        Me.grpQuestion1.Controls.Add(Me.radAnswer1B)
        Me.grpQuestion1.Controls.Add(Me.radAnswer1A)
        Me.grpQuestion1.Location = New System.Drawing.Point(12, 12)
        Me.grpQuestion1.Name = "grpQuestion1"
        Me.grpQuestion1.Size = New System.Drawing.Size(436, 94)
        Me.grpQuestion1.TabIndex = 1
        Me.grpQuestion1.Text = "1. Which drum is played with a foot pedal?"
        '
        'radAnswer1A
        '
        Me.radAnswer1A.Location = New System.Drawing.Point(12, 20)
        Me.radAnswer1A.Name = "radAnswer1A"
        Me.radAnswer1A.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer1A.TabIndex = 0
        Me.radAnswer1A.Text = "The snare drum"
        Me.radAnswer1A.UseVisualStyleBackColor = True
        '
        'radAnswer1B
        '
        Me.radAnswer1B.Location = New System.Drawing.Point(12, 43)
        Me.radAnswer1B.Name = "radAnswer1B"
        Me.radAnswer1B.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer1B.TabIndex = 1
        Me.radAnswer1B.Text = "The bass drum"
        Me.radAnswer1B.UseVisualStyleBackColor = True
        '
        'radAnswer1C
        '
        Me.radAnswer1C.Location = New System.Drawing.Point(12, 66)
        Me.radAnswer1C.Name = "radAnswer1C"
        Me.radAnswer1C.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer1C.TabIndex = 2
        Me.radAnswer1C.Text = "The floor tom"
        Me.radAnswer1C.UseVisualStyleBackColor = True
        '
        'grpQuestion2
        '
        Me.grpQuestion2.Controls.Add(Me.radAnswer2C)
        Me.grpQuestion2.Controls.Add(Me.radAnswer2B)
        Me.grpQuestion2.Controls.Add(Me.radAnswer2A)
        Me.grpQuestion2.Location = New System.Drawing.Point(12, 114)
        Me.grpQuestion2.Name = "grpQuestion2"
        Me.grpQuestion2.Size = New System.Drawing.Size(436, 94)
        Me.grpQuestion2.TabIndex = 2
        Me.grpQuestion2.Text = "2. Which cymbals are opened and closed with a foot pedal?"
        '
        'radAnswer2A
        '
        Me.radAnswer2A.Location = New System.Drawing.Point(12, 20)
        Me.radAnswer2A.Name = "radAnswer2A"
        Me.radAnswer2A.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer2A.TabIndex = 0
        Me.radAnswer2A.Text = "The crash cymbal"
        Me.radAnswer2A.UseVisualStyleBackColor = True
        '
        'radAnswer2B
        '
        Me.radAnswer2B.Location = New System.Drawing.Point(12, 43)
        Me.radAnswer2B.Name = "radAnswer2B"
        Me.radAnswer2B.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer2B.TabIndex = 1
        Me.radAnswer2B.Text = "The ride cymbal"
        Me.radAnswer2B.UseVisualStyleBackColor = True
        '
        'radAnswer2C
        '
        Me.radAnswer2C.Location = New System.Drawing.Point(12, 66)
        Me.radAnswer2C.Name = "radAnswer2C"
        Me.radAnswer2C.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer2C.TabIndex = 2
        Me.radAnswer2C.Text = "The hi-hat"
        Me.radAnswer2C.UseVisualStyleBackColor = True
        '
        'grpQuestion3
        '
        Me.grpQuestion3.Controls.Add(Me.radAnswer3C)
        Me.grpQuestion3.Controls.Add(Me.radAnswer3B)
        Me.grpQuestion3.Controls.Add(Me.radAnswer3A)
        Me.grpQuestion3.Location = New System.Drawing.Point(12, 216)
        Me.grpQuestion3.Name = "grpQuestion3"
        Me.grpQuestion3.Size = New System.Drawing.Size(436, 94)
        Me.grpQuestion3.TabIndex = 3
        Me.grpQuestion3.Text = "3. In matched grip, how do the hands hold the sticks?"
        '
        'radAnswer3A
        '
        Me.radAnswer3A.Location = New System.Drawing.Point(12, 20)
        Me.radAnswer3A.Name = "radAnswer3A"
        Me.radAnswer3A.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer3A.TabIndex = 0
        Me.radAnswer3A.Text = "Both the same way, palms facing down"
        Me.radAnswer3A.UseVisualStyleBackColor = True
        '
        'radAnswer3B
        '
        Me.radAnswer3B.Location = New System.Drawing.Point(12, 43)
        Me.radAnswer3B.Name = "radAnswer3B"
        Me.radAnswer3B.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer3B.TabIndex = 1
        Me.radAnswer3B.Text = "The left stick in the web of the thumb, palm up"
        Me.radAnswer3B.UseVisualStyleBackColor = True
        '
        'radAnswer3C
        '
        Me.radAnswer3C.Location = New System.Drawing.Point(12, 66)
        Me.radAnswer3C.Name = "radAnswer3C"
        Me.radAnswer3C.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer3C.TabIndex = 2
        Me.radAnswer3C.Text = "Squeezed tightly at the butt end, with every finger"
        Me.radAnswer3C.UseVisualStyleBackColor = True
        '
        'grpQuestion4
        '
        Me.grpQuestion4.Controls.Add(Me.radAnswer4C)
        Me.grpQuestion4.Controls.Add(Me.radAnswer4B)
        Me.grpQuestion4.Controls.Add(Me.radAnswer4A)
        Me.grpQuestion4.Location = New System.Drawing.Point(12, 318)
        Me.grpQuestion4.Name = "grpQuestion4"
        Me.grpQuestion4.Size = New System.Drawing.Size(436, 94)
        Me.grpQuestion4.TabIndex = 4
        Me.grpQuestion4.Text = "4. In a drum tab, what does each line stand for?"
        '
        'radAnswer4A
        '
        Me.radAnswer4A.Location = New System.Drawing.Point(12, 20)
        Me.radAnswer4A.Name = "radAnswer4A"
        Me.radAnswer4A.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer4A.TabIndex = 0
        Me.radAnswer4A.Text = "One bar of the song"
        Me.radAnswer4A.UseVisualStyleBackColor = True
        '
        'radAnswer4B
        '
        Me.radAnswer4B.Location = New System.Drawing.Point(12, 43)
        Me.radAnswer4B.Name = "radAnswer4B"
        Me.radAnswer4B.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer4B.TabIndex = 1
        Me.radAnswer4B.Text = "One part of the kit, such as HH, SD or BD"
        Me.radAnswer4B.UseVisualStyleBackColor = True
        '
        'radAnswer4C
        '
        Me.radAnswer4C.Location = New System.Drawing.Point(12, 66)
        Me.radAnswer4C.Name = "radAnswer4C"
        Me.radAnswer4C.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer4C.TabIndex = 2
        Me.radAnswer4C.Text = "One beat of the bar"
        Me.radAnswer4C.UseVisualStyleBackColor = True
        '
        'grpQuestion5
        '
        Me.grpQuestion5.Controls.Add(Me.radAnswer5C)
        Me.grpQuestion5.Controls.Add(Me.radAnswer5B)
        Me.grpQuestion5.Controls.Add(Me.radAnswer5A)
        Me.grpQuestion5.Location = New System.Drawing.Point(12, 420)
        Me.grpQuestion5.Name = "grpQuestion5"
        Me.grpQuestion5.Size = New System.Drawing.Size(436, 94)
        Me.grpQuestion5.TabIndex = 5
        Me.grpQuestion5.Text = "5. In 3/4 time, what does the top number 3 mean?"
        '
        'radAnswer5A
        '
        Me.radAnswer5A.Location = New System.Drawing.Point(12, 20)
        Me.radAnswer5A.Name = "radAnswer5A"
        Me.radAnswer5A.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer5A.TabIndex = 0
        Me.radAnswer5A.Text = "Three beats in each bar"
        Me.radAnswer5A.UseVisualStyleBackColor = True
        '
        'radAnswer5B
        '
        Me.radAnswer5B.Location = New System.Drawing.Point(12, 43)
        Me.radAnswer5B.Name = "radAnswer5B"
        Me.radAnswer5B.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer5B.TabIndex = 1
        Me.radAnswer5B.Text = "Each beat is a third of a note"
        Me.radAnswer5B.UseVisualStyleBackColor = True
        '
        'radAnswer5C
        '
        Me.radAnswer5C.Location = New System.Drawing.Point(12, 66)
        Me.radAnswer5C.Name = "radAnswer5C"
        Me.radAnswer5C.Size = New System.Drawing.Size(410, 20)
        Me.radAnswer5C.TabIndex = 2
        Me.radAnswer5C.Text = "The song is three bars long"
        Me.radAnswer5C.UseVisualStyleBackColor = True
        '
        'btnSubmit
        '
        Me.btnSubmit.Location = New System.Drawing.Point(12, 522)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnSubmit.TabIndex = 0
        Me.btnSubmit.Text = "Submit"
        Me.btnSubmit.UseVisualStyleBackColor = True
        '
        'lblScore
        '
        Me.lblScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.Location = New System.Drawing.Point(100, 525)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(348, 20)
        Me.lblScore.TabIndex = 6
        '
        'frmAssessment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 557)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.grpQuestion5)
        Me.Controls.Add(Me.grpQuestion4)
        Me.Controls.Add(Me.grpQuestion3)
        Me.Controls.Add(Me.grpQuestion2)
        Me.Controls.Add(Me.grpQuestion1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmAssessment"
        Me.Text = "Assessment"
        Me.grpQuestion1.ResumeLayout(False)
        Me.grpQuestion2.ResumeLayout(False)
        Me.grpQuestion3.ResumeLayout(False)
        Me.grpQuestion4.ResumeLayout(False)
        Me.grpQuestion5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpQuestion1 As System.Windows.Forms.GroupBox
    Friend WithEvents radAnswer1A As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer1B As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer1C As System.Windows.Forms.RadioButton
    Friend WithEvents grpQuestion2 As System.Windows.Forms.GroupBox
    Friend WithEvents radAnswer2A As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer2B As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer2C As System.Windows.Forms.RadioButton
    Friend WithEvents grpQuestion3 As System.Windows.Forms.GroupBox
    Friend WithEvents radAnswer3A As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer3B As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer3C As System.Windows.Forms.RadioButton
    Friend WithEvents grpQuestion4 As System.Windows.Forms.GroupBox
    Friend WithEvents radAnswer4A As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer4B As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer4C As System.Windows.Forms.RadioButton
    Friend WithEvents grpQuestion5 As System.Windows.Forms.GroupBox
    Friend WithEvents radAnswer5A As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer5B As System.Windows.Forms.RadioButton
    Friend WithEvents radAnswer5C As System.Windows.Forms.RadioButton
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents lblScore As System.Windows.Forms.Label

End Class
