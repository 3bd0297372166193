<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BD1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Konfig = New System.Windows.Forms.Button()
        Me.DspCNT = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Konfig
        '
        Me.Konfig.Location = New System.Drawing.Point(12, 12)
        Me.Konfig.Name = "Konfig"
        Me.Konfig.Size = New System.Drawing.Size(128, 44)
        Me.Konfig.TabIndex = 0
        Me.Konfig.UseVisualStyleBackColor = True
        '
        'DspCNT
        '
        Me.DspCNT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DspCNT.Location = New System.Drawing.Point(150, 12)
        Me.DspCNT.Name = "DspCNT"
        Me.DspCNT.Size = New System.Drawing.Size(74, 44)
        Me.DspCNT.TabIndex = 1
        Me.DspCNT.Text = "0"
        Me.DspCNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BD1
        '
        Me.ClientSize = New System.Drawing.Size(240, 70)
        Me.Controls.Add(Me.Konfig)
        Me.Controls.Add(Me.DspCNT)
        Me.Name = "BD1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Konfig As System.Windows.Forms.Button
    Friend WithEvents DspCNT As System.Windows.Forms.Label
End Class
