<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Changelog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Changelog))
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.XLLbl = New System.Windows.Forms.Label()
        Me.Unterschrift = New System.Windows.Forms.Label()
        Me.Points = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Aufrufenbtn = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label104
        '
        Me.Label104.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("News Cycle", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label104.Location = New System.Drawing.Point(25, 9)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(190, 60)
        Me.Label104.TabIndex = 146
        Me.Label104.Text = "Changelog"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("News Cycle", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(105, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 18)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "Das ist neu..."
        '
        'XLLbl
        '
        Me.XLLbl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XLLbl.AutoSize = True
        Me.XLLbl.Font = New System.Drawing.Font("News Cycle", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XLLbl.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.XLLbl.Location = New System.Drawing.Point(31, 103)
        Me.XLLbl.Name = "XLLbl"
        Me.XLLbl.Size = New System.Drawing.Size(190, 24)
        Me.XLLbl.TabIndex = 148
        Me.XLLbl.Text = "Veröffentlicht Version 1.0.0.0"
        '
        'Unterschrift
        '
        Me.Unterschrift.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Unterschrift.AutoSize = True
        Me.Unterschrift.Font = New System.Drawing.Font("News Cycle", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Unterschrift.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Unterschrift.Location = New System.Drawing.Point(60, 127)
        Me.Unterschrift.Name = "Unterschrift"
        Me.Unterschrift.Size = New System.Drawing.Size(138, 18)
        Me.Unterschrift.TabIndex = 149
        Me.Unterschrift.Text = "Datum, entwicklungsstatus"
        '
        'Points
        '
        Me.Points.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Points.AutoSize = True
        Me.Points.Font = New System.Drawing.Font("News Cycle", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Points.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Points.Location = New System.Drawing.Point(25, 9)
        Me.Points.Name = "Points"
        Me.Points.Size = New System.Drawing.Size(181, 21)
        Me.Points.TabIndex = 150
        Me.Points.Text = "Diese Punkte wurden verändert:"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Points)
        Me.Panel1.Location = New System.Drawing.Point(15, 161)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(514, 400)
        Me.Panel1.TabIndex = 151
        '
        'Aufrufenbtn
        '
        Me.Aufrufenbtn.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Aufrufenbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Aufrufenbtn.FlatAppearance.BorderSize = 0
        Me.Aufrufenbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Aufrufenbtn.Font = New System.Drawing.Font("Nobile", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Aufrufenbtn.ForeColor = System.Drawing.SystemColors.Control
        Me.Aufrufenbtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Aufrufenbtn.Location = New System.Drawing.Point(1, 567)
        Me.Aufrufenbtn.Name = "Aufrufenbtn"
        Me.Aufrufenbtn.Size = New System.Drawing.Size(142, 27)
        Me.Aufrufenbtn.TabIndex = 158
        Me.Aufrufenbtn.Text = "Changelog aufrufen"
        Me.Aufrufenbtn.UseVisualStyleBackColor = False
        '
        'Changelog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(541, 595)
        Me.Controls.Add(Me.Aufrufenbtn)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Unterschrift)
        Me.Controls.Add(Me.XLLbl)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Changelog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Das ist neu..."
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label104 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents XLLbl As Label
    Friend WithEvents Unterschrift As Label
    Friend WithEvents Points As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Aufrufenbtn As Button
End Class
