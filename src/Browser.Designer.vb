<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Browser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Browser))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Link = New System.Windows.Forms.TextBox()
        Me.Foreward = New System.Windows.Forms.PictureBox()
        Me.Back = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.Foreward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Back, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(1, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1151, 630)
        Me.Panel2.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Link)
        Me.Panel1.Controls.Add(Me.Foreward)
        Me.Panel1.Controls.Add(Me.Back)
        Me.Panel1.Location = New System.Drawing.Point(1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1152, 33)
        Me.Panel1.TabIndex = 2
        '
        'Link
        '
        Me.Link.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Link.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Link.ForeColor = System.Drawing.Color.Gray
        Me.Link.Location = New System.Drawing.Point(71, 6)
        Me.Link.Name = "Link"
        Me.Link.Size = New System.Drawing.Size(906, 23)
        Me.Link.TabIndex = 2
        '
        'Foreward
        '
        Me.Foreward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Foreward.Image = CType(resources.GetObject("Foreward.Image"), System.Drawing.Image)
        Me.Foreward.Location = New System.Drawing.Point(35, 5)
        Me.Foreward.Name = "Foreward"
        Me.Foreward.Size = New System.Drawing.Size(30, 26)
        Me.Foreward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Foreward.TabIndex = 1
        Me.Foreward.TabStop = False
        '
        'Back
        '
        Me.Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Back.Image = CType(resources.GetObject("Back.Image"), System.Drawing.Image)
        Me.Back.Location = New System.Drawing.Point(3, 5)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(30, 26)
        Me.Back.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Back.TabIndex = 0
        Me.Back.TabStop = False
        '
        'Browser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1154, 664)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Browser"
        Me.Text = "Browser"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Foreward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Back, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Link As TextBox
    Friend WithEvents Foreward As PictureBox
    Friend WithEvents Back As PictureBox
End Class
