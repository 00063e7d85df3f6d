<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBTHelp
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(12, 9)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(360, 170)
        Me.lblHelp.TabIndex = 0
        Me.lblHelp.Text = "Choose the unit system under File > System: Metric (weight in kg, height in m) " & _
            "or Imperial (weight in lb, height in in)." & vbCrLf & vbCrLf & _
            "Enter your weight and height and press Calculate. Result shows your body-mass " & _
            "index, and the box beside it its band:" & vbCrLf & _
            "Underweight: below 18.5" & vbCrLf & _
            "Normal: 18.5 to 24.9" & vbCrLf & _
            "Overweight: 25 to 29.9" & vbCrLf & _
            "Obese: 30 and over"
        '
        'frmBTHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 188)
        Me.Controls.Add(Me.lblHelp)
        Me.Name = "frmBTHelp"
        Me.Text = "BMI-Tester help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHelp As System.Windows.Forms.Label

End Class
