<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class juke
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(juke))
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer
        Me.ListBox = New System.Windows.Forms.ListBox
        Me.plitem = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PicTape = New System.Windows.Forms.PictureBox
        Me.PicLoop = New System.Windows.Forms.PictureBox
        Me.PicStop = New System.Windows.Forms.PictureBox
        Me.PicPausa = New System.Windows.Forms.PictureBox
        Me.PicPlay = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.CoverBox = New System.Windows.Forms.PictureBox
        Me.PicDeck = New System.Windows.Forms.PictureBox
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLoop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPausa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoverBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDeck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(719, 3)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(24, 21)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'ListBox
        '
        Me.ListBox.BackColor = System.Drawing.Color.Black
        Me.ListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox.ColumnWidth = 300
        Me.ListBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox.ForeColor = System.Drawing.Color.White
        Me.ListBox.FormattingEnabled = True
        Me.ListBox.ItemHeight = 19
        Me.ListBox.Location = New System.Drawing.Point(20, 272)
        Me.ListBox.Name = "ListBox"
        Me.ListBox.Size = New System.Drawing.Size(595, 171)
        Me.ListBox.TabIndex = 4
        Me.ListBox.TabStop = False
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
        Me.plitem.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(239, 209)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Ultima aggiunta:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(46, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "ALBUMS"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.DeckBoxApp.My.Resources.Resources.folders
        Me.PictureBox4.Location = New System.Drawing.Point(20, 246)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 26
        Me.PictureBox4.TabStop = False
        '
        'PicTape
        '
        Me.PicTape.Image = Global.DeckBoxApp.My.Resources.Resources.tape
        Me.PicTape.Location = New System.Drawing.Point(456, 34)
        Me.PicTape.Name = "PicTape"
        Me.PicTape.Size = New System.Drawing.Size(151, 99)
        Me.PicTape.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTape.TabIndex = 19
        Me.PicTape.TabStop = False
        '
        'PicLoop
        '
        Me.PicLoop.BackColor = System.Drawing.Color.Transparent
        Me.PicLoop.Location = New System.Drawing.Point(579, 150)
        Me.PicLoop.Name = "PicLoop"
        Me.PicLoop.Size = New System.Drawing.Size(28, 28)
        Me.PicLoop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLoop.TabIndex = 23
        Me.PicLoop.TabStop = False
        '
        'PicStop
        '
        Me.PicStop.BackColor = System.Drawing.Color.Transparent
        Me.PicStop.Location = New System.Drawing.Point(524, 150)
        Me.PicStop.Name = "PicStop"
        Me.PicStop.Size = New System.Drawing.Size(28, 28)
        Me.PicStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStop.TabIndex = 22
        Me.PicStop.TabStop = False
        '
        'PicPausa
        '
        Me.PicPausa.BackColor = System.Drawing.Color.Transparent
        Me.PicPausa.Location = New System.Drawing.Point(490, 150)
        Me.PicPausa.Name = "PicPausa"
        Me.PicPausa.Size = New System.Drawing.Size(28, 28)
        Me.PicPausa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPausa.TabIndex = 21
        Me.PicPausa.TabStop = False
        '
        'PicPlay
        '
        Me.PicPlay.BackColor = System.Drawing.Color.Transparent
        Me.PicPlay.Location = New System.Drawing.Point(456, 150)
        Me.PicPlay.Name = "PicPlay"
        Me.PicPlay.Size = New System.Drawing.Size(28, 28)
        Me.PicPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPlay.TabIndex = 20
        Me.PicPlay.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.DeckBoxApp.My.Resources.Resources.logo
        Me.PictureBox3.Location = New System.Drawing.Point(241, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(175, 37)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.DeckBoxApp.My.Resources.Resources.buttonslayoutmain
        Me.PictureBox1.Location = New System.Drawing.Point(242, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(174, 117)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(583, 246)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(35, 220)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'CoverBox
        '
        Me.CoverBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoverBox.Location = New System.Drawing.Point(20, 20)
        Me.CoverBox.Name = "CoverBox"
        Me.CoverBox.Size = New System.Drawing.Size(205, 205)
        Me.CoverBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CoverBox.TabIndex = 3
        Me.CoverBox.TabStop = False
        '
        'PicDeck
        '
        Me.PicDeck.Image = Global.DeckBoxApp.My.Resources.Resources.deck2
        Me.PicDeck.Location = New System.Drawing.Point(445, 20)
        Me.PicDeck.Name = "PicDeck"
        Me.PicDeck.Size = New System.Drawing.Size(173, 172)
        Me.PicDeck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicDeck.TabIndex = 24
        Me.PicDeck.TabStop = False
        '
        'juke
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PicTape)
        Me.Controls.Add(Me.PicLoop)
        Me.Controls.Add(Me.PicStop)
        Me.Controls.Add(Me.PicPausa)
        Me.Controls.Add(Me.PicPlay)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.plitem)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ListBox)
        Me.Controls.Add(Me.CoverBox)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.PicDeck)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "juke"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DokBox"
        Me.TopMost = True
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLoop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPausa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoverBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDeck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents CoverBox As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents plitem As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicTape As System.Windows.Forms.PictureBox
    Friend WithEvents PicPlay As System.Windows.Forms.PictureBox
    Friend WithEvents PicPausa As System.Windows.Forms.PictureBox
    Friend WithEvents PicStop As System.Windows.Forms.PictureBox
    Friend WithEvents PicLoop As System.Windows.Forms.PictureBox
    Friend WithEvents PicDeck As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox

End Class
