<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class songs
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CoverBox2 = New System.Windows.Forms.PictureBox
        Me.TxtArtist = New System.Windows.Forms.TextBox
        Me.TxtAlbum = New System.Windows.Forms.TextBox
        Me.plitem = New System.Windows.Forms.TextBox
        Me.SongBox = New System.Windows.Forms.ListBox
        CType(Me.CoverBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CoverBox2
        '
        Me.CoverBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverBox2.Location = New System.Drawing.Point(20, 20)
        Me.CoverBox2.Name = "CoverBox2"
        Me.CoverBox2.Size = New System.Drawing.Size(205, 205)
        Me.CoverBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CoverBox2.TabIndex = 0
        Me.CoverBox2.TabStop = False
        '
        'TxtArtist
        '
        Me.TxtArtist.BackColor = System.Drawing.Color.Black
        Me.TxtArtist.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtArtist.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtArtist.ForeColor = System.Drawing.Color.White
        Me.TxtArtist.Location = New System.Drawing.Point(242, 20)
        Me.TxtArtist.Name = "TxtArtist"
        Me.TxtArtist.ReadOnly = True
        Me.TxtArtist.Size = New System.Drawing.Size(376, 23)
        Me.TxtArtist.TabIndex = 1
        Me.TxtArtist.TabStop = False
        '
        'TxtAlbum
        '
        Me.TxtAlbum.BackColor = System.Drawing.Color.Black
        Me.TxtAlbum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtAlbum.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAlbum.ForeColor = System.Drawing.Color.White
        Me.TxtAlbum.Location = New System.Drawing.Point(242, 56)
        Me.TxtAlbum.Name = "TxtAlbum"
        Me.TxtAlbum.ReadOnly = True
        Me.TxtAlbum.Size = New System.Drawing.Size(376, 20)
        Me.TxtAlbum.TabIndex = 2
        Me.TxtAlbum.TabStop = False
        '
        'plitem
        '
        Me.plitem.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.plitem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.plitem.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plitem.ForeColor = System.Drawing.Color.White
        Me.plitem.Location = New System.Drawing.Point(349, 209)
        Me.plitem.Name = "plitem"
        Me.plitem.Size = New System.Drawing.Size(269, 16)
        Me.plitem.TabIndex = 3
        Me.plitem.TabStop = False
        '
        'SongBox
        '
        Me.SongBox.BackColor = System.Drawing.Color.Black
        Me.SongBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SongBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongBox.ForeColor = System.Drawing.Color.White
        Me.SongBox.FormattingEnabled = True
        Me.SongBox.ItemHeight = 19
        Me.SongBox.Location = New System.Drawing.Point(20, 246)
        Me.SongBox.Name = "SongBox"
        Me.SongBox.Size = New System.Drawing.Size(598, 209)
        Me.SongBox.TabIndex = 4
        '
        'songs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.SongBox)
        Me.Controls.Add(Me.plitem)
        Me.Controls.Add(Me.TxtAlbum)
        Me.Controls.Add(Me.TxtArtist)
        Me.Controls.Add(Me.CoverBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "songs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "songs"
        Me.TopMost = True
        CType(Me.CoverBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CoverBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtArtist As System.Windows.Forms.TextBox
    Friend WithEvents TxtAlbum As System.Windows.Forms.TextBox
    Friend WithEvents plitem As System.Windows.Forms.TextBox
    Friend WithEvents SongBox As System.Windows.Forms.ListBox

End Class
