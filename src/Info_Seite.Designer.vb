<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info_Seite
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Info_Seite))
        Me.Titel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bild1 = New System.Windows.Forms.PictureBox()
        Me.Bild2 = New System.Windows.Forms.PictureBox()
        Me.Bild3 = New System.Windows.Forms.PictureBox()
        Me.A_Text = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Infos = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bild2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bild3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Titel
        '
        Me.Titel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Titel.AutoSize = True
        Me.Titel.Font = New System.Drawing.Font("News Cycle", 20.25!)
        Me.Titel.Location = New System.Drawing.Point(26, 8)
        Me.Titel.Name = "Titel"
        Me.Titel.Size = New System.Drawing.Size(38, 40)
        Me.Titel.TabIndex = 146
        Me.Titel.Text = "---"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Titel)
        Me.Panel1.Location = New System.Drawing.Point(0, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(840, 61)
        Me.Panel1.TabIndex = 147
        '
        'Bild1
        '
        Me.Bild1.Location = New System.Drawing.Point(12, 539)
        Me.Bild1.Name = "Bild1"
        Me.Bild1.Size = New System.Drawing.Size(235, 146)
        Me.Bild1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Bild1.TabIndex = 149
        Me.Bild1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Bild1, "Linksklick zum öffnen")
        '
        'Bild2
        '
        Me.Bild2.Location = New System.Drawing.Point(303, 539)
        Me.Bild2.Name = "Bild2"
        Me.Bild2.Size = New System.Drawing.Size(235, 146)
        Me.Bild2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Bild2.TabIndex = 150
        Me.Bild2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Bild2, "Linksklick zum öffnen")
        '
        'Bild3
        '
        Me.Bild3.Location = New System.Drawing.Point(592, 539)
        Me.Bild3.Name = "Bild3"
        Me.Bild3.Size = New System.Drawing.Size(235, 146)
        Me.Bild3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Bild3.TabIndex = 151
        Me.Bild3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Bild3, "Linksklick zum öffnen")
        '
        'A_Text
        '
        Me.A_Text.BackColor = System.Drawing.Color.WhiteSmoke
        Me.A_Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.A_Text.Cursor = System.Windows.Forms.Cursors.Default
        Me.A_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.A_Text.Location = New System.Drawing.Point(14, 74)
        Me.A_Text.Name = "A_Text"
        Me.A_Text.ReadOnly = True
        Me.A_Text.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.A_Text.ShortcutsEnabled = False
        Me.A_Text.Size = New System.Drawing.Size(812, 451)
        Me.A_Text.TabIndex = 152
        Me.A_Text.Text = ""
        '
        'Infos
        '
        Me.Infos.AutoSize = True
        Me.Infos.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Infos.Location = New System.Drawing.Point(508, 699)
        Me.Infos.Name = "Infos"
        Me.Infos.Size = New System.Drawing.Size(30, 13)
        Me.Infos.TabIndex = 153
        Me.Infos.Text = "Infos"
        '
        'Info_Seite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(839, 715)
        Me.Controls.Add(Me.Infos)
        Me.Controls.Add(Me.A_Text)
        Me.Controls.Add(Me.Bild3)
        Me.Controls.Add(Me.Bild2)
        Me.Controls.Add(Me.Bild1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Info_Seite"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inhalt"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bild2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bild3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Titel As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Bild1 As PictureBox
    Friend WithEvents Bild2 As PictureBox
    Friend WithEvents Bild3 As PictureBox
    Friend WithEvents A_Text As RichTextBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Infos As Label
End Class
