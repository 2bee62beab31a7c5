<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.chapitre1 = New System.Windows.Forms.Button()
        Me.chapitre2 = New System.Windows.Forms.Button()
        Me.chapitre3 = New System.Windows.Forms.Button()
        Me.chapitre4 = New System.Windows.Forms.Button()
        Me.chapitre5 = New System.Windows.Forms.Button()
        Me.chapitre6 = New System.Windows.Forms.Button()
        Me.chapitre7 = New System.Windows.Forms.Button()
        Me.twitter = New System.Windows.Forms.Button()
        Me.instagram = New System.Windows.Forms.Button()
        Me.deviantart = New System.Windows.Forms.Button()
        Me.site = New System.Windows.Forms.Button()
        Me.blog = New System.Windows.Forms.Button()
        Me.quitter = New System.Windows.Forms.Button()
        Me.chapitre8 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chapitre1
        '
        Me.chapitre1.BackColor = System.Drawing.Color.Lavender
        Me.chapitre1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chapitre1.Location = New System.Drawing.Point(296, 112)
        Me.chapitre1.Name = "chapitre1"
        Me.chapitre1.Size = New System.Drawing.Size(214, 25)
        Me.chapitre1.TabIndex = 0
        Me.chapitre1.Text = "Chapitre 1"
        Me.chapitre1.UseVisualStyleBackColor = False
        '
        'chapitre2
        '
        Me.chapitre2.BackColor = System.Drawing.Color.Lavender
        Me.chapitre2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chapitre2.Location = New System.Drawing.Point(296, 143)
        Me.chapitre2.Name = "chapitre2"
        Me.chapitre2.Size = New System.Drawing.Size(214, 25)
        Me.chapitre2.TabIndex = 3
        Me.chapitre2.Text = "Chapitre 2"
        Me.chapitre2.UseVisualStyleBackColor = False
        '
        'chapitre3
        '
        Me.chapitre3.BackColor = System.Drawing.Color.Lavender
        Me.chapitre3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chapitre3.Location = New System.Drawing.Point(296, 174)
        Me.chapitre3.Name = "chapitre3"
        Me.chapitre3.Size = New System.Drawing.Size(214, 25)
        Me.chapitre3.TabIndex = 4
        Me.chapitre3.Text = "Chapitre 3"
        Me.chapitre3.UseVisualStyleBackColor = False
        '
        'chapitre4
        '
        Me.chapitre4.BackColor = System.Drawing.Color.Lavender
        Me.chapitre4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chapitre4.Location = New System.Drawing.Point(296, 205)
        Me.chapitre4.Name = "chapitre4"
        Me.chapitre4.Size = New System.Drawing.Size(214, 25)
        Me.chapitre4.TabIndex = 5
        Me.chapitre4.Text = "Chapitre 4"
        Me.chapitre4.UseVisualStyleBackColor = False
        '
        'chapitre5
        '
        Me.chapitre5.BackColor = System.Drawing.Color.Lavender
        Me.chapitre5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chapitre5.Location = New System.Drawing.Point(296, 236)
        Me.chapitre5.Name = "chapitre5"
        Me.chapitre5.Size = New System.Drawing.Size(214, 25)
        Me.chapitre5.TabIndex = 6
        Me.chapitre5.Text = "Chapitre 5"
        Me.chapitre5.UseVisualStyleBackColor = False
        '
        'chapitre6
        '
        Me.chapitre6.BackColor = System.Drawing.Color.Lavender
        Me.chapitre6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chapitre6.Location = New System.Drawing.Point(296, 267)
        Me.chapitre6.Name = "chapitre6"
        Me.chapitre6.Size = New System.Drawing.Size(214, 25)
        Me.chapitre6.TabIndex = 7
        Me.chapitre6.Text = "Chapitre 6"
        Me.chapitre6.UseVisualStyleBackColor = False
        '
        'chapitre7
        '
        Me.chapitre7.BackColor = System.Drawing.Color.Lavender
        Me.chapitre7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chapitre7.Location = New System.Drawing.Point(296, 298)
        Me.chapitre7.Name = "chapitre7"
        Me.chapitre7.Size = New System.Drawing.Size(214, 25)
        Me.chapitre7.TabIndex = 8
        Me.chapitre7.Text = "Chapitre 7"
        Me.chapitre7.UseVisualStyleBackColor = False
        '
        'twitter
        '
        Me.twitter.BackgroundImage = CType(resources.GetObject("twitter.BackgroundImage"), System.Drawing.Image)
        Me.twitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.twitter.Location = New System.Drawing.Point(12, 372)
        Me.twitter.Name = "twitter"
        Me.twitter.Size = New System.Drawing.Size(32, 32)
        Me.twitter.TabIndex = 9
        Me.twitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.twitter.UseVisualStyleBackColor = True
        '
        'instagram
        '
        Me.instagram.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.instagram.BackgroundImage = CType(resources.GetObject("instagram.BackgroundImage"), System.Drawing.Image)
        Me.instagram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.instagram.Location = New System.Drawing.Point(88, 372)
        Me.instagram.Name = "instagram"
        Me.instagram.Size = New System.Drawing.Size(32, 32)
        Me.instagram.TabIndex = 10
        Me.instagram.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.instagram.UseVisualStyleBackColor = False
        '
        'deviantart
        '
        Me.deviantart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.deviantart.BackgroundImage = CType(resources.GetObject("deviantart.BackgroundImage"), System.Drawing.Image)
        Me.deviantart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.deviantart.Location = New System.Drawing.Point(50, 372)
        Me.deviantart.Name = "deviantart"
        Me.deviantart.Size = New System.Drawing.Size(32, 32)
        Me.deviantart.TabIndex = 11
        Me.deviantart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.deviantart.UseVisualStyleBackColor = False
        '
        'site
        '
        Me.site.Cursor = System.Windows.Forms.Cursors.Hand
        Me.site.Location = New System.Drawing.Point(12, 310)
        Me.site.Name = "site"
        Me.site.Size = New System.Drawing.Size(108, 25)
        Me.site.TabIndex = 12
        Me.site.Text = "Site Officiel"
        Me.site.UseVisualStyleBackColor = True
        '
        'blog
        '
        Me.blog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.blog.Location = New System.Drawing.Point(12, 341)
        Me.blog.Name = "blog"
        Me.blog.Size = New System.Drawing.Size(108, 25)
        Me.blog.TabIndex = 13
        Me.blog.Text = "Blog"
        Me.blog.UseVisualStyleBackColor = True
        '
        'quitter
        '
        Me.quitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.quitter.Location = New System.Drawing.Point(435, 379)
        Me.quitter.Name = "quitter"
        Me.quitter.Size = New System.Drawing.Size(75, 25)
        Me.quitter.TabIndex = 14
        Me.quitter.Text = "Quitter"
        Me.quitter.UseVisualStyleBackColor = True
        '
        'chapitre8
        '
        Me.chapitre8.BackColor = System.Drawing.Color.Lavender
        Me.chapitre8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chapitre8.Location = New System.Drawing.Point(296, 329)
        Me.chapitre8.Name = "chapitre8"
        Me.chapitre8.Size = New System.Drawing.Size(214, 25)
        Me.chapitre8.TabIndex = 16
        Me.chapitre8.Text = "Chapitre 8"
        Me.chapitre8.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-14, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(544, 416)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(522, 416)
        Me.Controls.Add(Me.chapitre8)
        Me.Controls.Add(Me.quitter)
        Me.Controls.Add(Me.blog)
        Me.Controls.Add(Me.site)
        Me.Controls.Add(Me.deviantart)
        Me.Controls.Add(Me.instagram)
        Me.Controls.Add(Me.twitter)
        Me.Controls.Add(Me.chapitre7)
        Me.Controls.Add(Me.chapitre6)
        Me.Controls.Add(Me.chapitre5)
        Me.Controls.Add(Me.chapitre4)
        Me.Controls.Add(Me.chapitre3)
        Me.Controls.Add(Me.chapitre2)
        Me.Controls.Add(Me.chapitre1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Version Fille"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents chapitre1 As Button
    Friend WithEvents chapitre2 As Button
    Friend WithEvents chapitre3 As Button
    Friend WithEvents chapitre4 As Button
    Friend WithEvents chapitre5 As Button
    Friend WithEvents chapitre6 As Button
    Friend WithEvents chapitre7 As Button
    Friend WithEvents twitter As Button
    Friend WithEvents instagram As Button
    Friend WithEvents deviantart As Button
    Friend WithEvents site As Button
    Friend WithEvents blog As Button
    Friend WithEvents quitter As Button
    Friend WithEvents chapitre8 As Button
    Friend WithEvents PictureBox1 As PictureBox

End Class
