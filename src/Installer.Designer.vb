<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Installer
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Installer))
        Me.aktprozess = New System.Windows.Forms.Label()
        Me.Proz = New System.Windows.Forms.Label()
        Me.Balken = New System.Windows.Forms.Panel()
        Me.mProgress = New System.Windows.Forms.Panel()
        Me.heruntergeladen = New System.Windows.Forms.Label()
        Me.Output = New System.Windows.Forms.Label()
        Me.Balken.SuspendLayout()
        Me.SuspendLayout()
        '
        'aktprozess
        '
        Me.aktprozess.AutoSize = True
        Me.aktprozess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.aktprozess.Location = New System.Drawing.Point(18, 13)
        Me.aktprozess.Name = "aktprozess"
        Me.aktprozess.Size = New System.Drawing.Size(80, 17)
        Me.aktprozess.TabIndex = 0
        Me.aktprozess.Text = "Vorbereitung"
        '
        'Proz
        '
        Me.Proz.AutoSize = True
        Me.Proz.Location = New System.Drawing.Point(385, 15)
        Me.Proz.Name = "Proz"
        Me.Proz.Size = New System.Drawing.Size(21, 13)
        Me.Proz.TabIndex = 1
        Me.Proz.Text = "0%"
        '
        'Balken
        '
        Me.Balken.BackColor = System.Drawing.Color.Gainsboro
        Me.Balken.Controls.Add(Me.mProgress)
        Me.Balken.Location = New System.Drawing.Point(21, 40)
        Me.Balken.Name = "Balken"
        Me.Balken.Size = New System.Drawing.Size(400, 20)
        Me.Balken.TabIndex = 2
        '
        'mProgress
        '
        Me.mProgress.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.mProgress.Location = New System.Drawing.Point(0, 0)
        Me.mProgress.Name = "mProgress"
        Me.mProgress.Size = New System.Drawing.Size(0, 20)
        Me.mProgress.TabIndex = 0
        '
        'heruntergeladen
        '
        Me.heruntergeladen.AutoSize = True
        Me.heruntergeladen.Location = New System.Drawing.Point(18, 68)
        Me.heruntergeladen.Name = "heruntergeladen"
        Me.heruntergeladen.Size = New System.Drawing.Size(34, 13)
        Me.heruntergeladen.TabIndex = 3
        Me.heruntergeladen.Text = "0 b/ 0b"
        '
        'Output
        '
        Me.Output.AutoSize = True
        Me.Output.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Output.Location = New System.Drawing.Point(18, 90)
        Me.Output.Name = "Output"
        Me.Output.Size = New System.Drawing.Size(16, 13)
        Me.Output.TabIndex = 4
        Me.Output.Text = "..."
        '
        'Installer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(442, 116)
        Me.Controls.Add(Me.Output)
        Me.Controls.Add(Me.heruntergeladen)
        Me.Controls.Add(Me.Balken)
        Me.Controls.Add(Me.Proz)
        Me.Controls.Add(Me.aktprozess)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Installer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Installer"
        Me.Balken.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents aktprozess As Label
    Friend WithEvents Proz As Label
    Friend WithEvents Balken As Panel
    Friend WithEvents mProgress As Panel
    Friend WithEvents heruntergeladen As Label
    Friend WithEvents Output As Label
End Class
