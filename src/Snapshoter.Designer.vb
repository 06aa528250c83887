<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Snapshoter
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
        Me.TakeSnapshot = New System.Windows.Forms.Button
        Me.SaveSnapshot = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        '
        'TakeSnapshot
        '
        Me.TakeSnapshot.Location = New System.Drawing.Point(12, 12)
        Me.TakeSnapshot.Name = "TakeSnapshot"
        Me.TakeSnapshot.Size = New System.Drawing.Size(100, 23)
        Me.TakeSnapshot.TabIndex = 0
        Me.TakeSnapshot.Text = "Take Snapshot"
        Me.TakeSnapshot.UseVisualStyleBackColor = True
        '
        'SaveSnapshot
        '
        Me.SaveSnapshot.Location = New System.Drawing.Point(118, 12)
        Me.SaveSnapshot.Name = "SaveSnapshot"
        Me.SaveSnapshot.Size = New System.Drawing.Size(75, 23)
        Me.SaveSnapshot.TabIndex = 1
        Me.SaveSnapshot.Text = "Save"
        Me.SaveSnapshot.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(12, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(460, 260)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "png"
        Me.SaveFileDialog1.FileName = "Snapshot"
        Me.SaveFileDialog1.Filter = "PNG Image|*.png"
        Me.SaveFileDialog1.Title = "Save Snapshot"
        '
        'Snapshoter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 313)
        Me.Text = "Advance Snappy"
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SaveSnapshot)
        Me.Controls.Add(Me.TakeSnapshot)
        Me.Name = "Snapshoter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TakeSnapshot As System.Windows.Forms.Button
    Friend WithEvents SaveSnapshot As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
