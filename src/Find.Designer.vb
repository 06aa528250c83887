<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Find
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
        Me.tb1 = New System.Windows.Forms.TextBox
        Me.tb2 = New System.Windows.Forms.TextBox
        Me.fnd = New System.Windows.Forms.Button
        Me.fndnxt = New System.Windows.Forms.Button
        Me.rep = New System.Windows.Forms.Button
        Me.repall = New System.Windows.Forms.Button
        Me.ext = New System.Windows.Forms.Button
        Me.ck1 = New System.Windows.Forms.CheckBox
        Me.ck2 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'tb1
        '
        Me.tb1.Location = New System.Drawing.Point(12, 12)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(305, 20)
        Me.tb1.TabIndex = 0
        '
        'tb2
        '
        Me.tb2.Location = New System.Drawing.Point(12, 38)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(305, 20)
        Me.tb2.TabIndex = 1
        '
        'fnd
        '
        Me.fnd.Location = New System.Drawing.Point(323, 10)
        Me.fnd.Name = "fnd"
        Me.fnd.Size = New System.Drawing.Size(75, 23)
        Me.fnd.TabIndex = 2
        Me.fnd.Text = "Find"
        Me.fnd.UseVisualStyleBackColor = True
        '
        'fndnxt
        '
        Me.fndnxt.Location = New System.Drawing.Point(404, 10)
        Me.fndnxt.Name = "fndnxt"
        Me.fndnxt.Size = New System.Drawing.Size(75, 23)
        Me.fndnxt.TabIndex = 3
        Me.fndnxt.Text = "Find Next"
        Me.fndnxt.UseVisualStyleBackColor = True
        '
        'rep
        '
        Me.rep.Location = New System.Drawing.Point(323, 36)
        Me.rep.Name = "rep"
        Me.rep.Size = New System.Drawing.Size(75, 23)
        Me.rep.TabIndex = 4
        Me.rep.Text = "Replace"
        Me.rep.UseVisualStyleBackColor = True
        '
        'repall
        '
        Me.repall.Location = New System.Drawing.Point(404, 36)
        Me.repall.Name = "repall"
        Me.repall.Size = New System.Drawing.Size(75, 23)
        Me.repall.TabIndex = 5
        Me.repall.Text = "Replace all"
        Me.repall.UseVisualStyleBackColor = True
        '
        'ext
        '
        Me.ext.Location = New System.Drawing.Point(404, 65)
        Me.ext.Name = "ext"
        Me.ext.Size = New System.Drawing.Size(75, 23)
        Me.ext.TabIndex = 6
        Me.ext.Text = "Cancel"
        Me.ext.UseVisualStyleBackColor = True
        '
        'ck1
        '
        Me.ck1.AutoSize = True
        Me.ck1.Location = New System.Drawing.Point(12, 69)
        Me.ck1.Name = "ck1"
        Me.ck1.Size = New System.Drawing.Size(93, 17)
        Me.ck1.TabIndex = 7
        Me.ck1.Text = "case sensitive"
        Me.ck1.UseVisualStyleBackColor = True
        '
        'ck2
        '
        Me.ck2.AutoSize = True
        Me.ck2.Location = New System.Drawing.Point(146, 69)
        Me.ck2.Name = "ck2"
        Me.ck2.Size = New System.Drawing.Size(102, 17)
        Me.ck2.TabIndex = 8
        Me.ck2.Text = "whole word only"
        Me.ck2.UseVisualStyleBackColor = True
        '
        'Find
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 99)
        Me.Controls.Add(Me.ck2)
        Me.Controls.Add(Me.ck1)
        Me.Controls.Add(Me.ext)
        Me.Controls.Add(Me.repall)
        Me.Controls.Add(Me.rep)
        Me.Controls.Add(Me.fndnxt)
        Me.Controls.Add(Me.fnd)
        Me.Controls.Add(Me.tb2)
        Me.Controls.Add(Me.tb1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Find"
        Me.ShowIcon = False
        Me.Text = "Find"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tb1 As System.Windows.Forms.TextBox
    Friend WithEvents tb2 As System.Windows.Forms.TextBox
    Friend WithEvents fnd As System.Windows.Forms.Button
    Friend WithEvents fndnxt As System.Windows.Forms.Button
    Friend WithEvents rep As System.Windows.Forms.Button
    Friend WithEvents repall As System.Windows.Forms.Button
    Friend WithEvents ext As System.Windows.Forms.Button
    Friend WithEvents ck1 As System.Windows.Forms.CheckBox
    Friend WithEvents ck2 As System.Windows.Forms.CheckBox
End Class
