<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CmdShowList = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cmb2 = New System.Windows.Forms.ComboBox()
        Me.Cmb1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdSaveList = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ChkNote = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtNote = New System.Windows.Forms.TextBox()
        Me.ChkEvento = New System.Windows.Forms.CheckBox()
        Me.ChkMegapietra = New System.Windows.Forms.CheckBox()
        Me.ChkAbNascosta = New System.Windows.Forms.CheckBox()
        Me.ChkGirl = New System.Windows.Forms.CheckBox()
        Me.ChkBoy = New System.Windows.Forms.CheckBox()
        Me.ChkShiny = New System.Windows.Forms.CheckBox()
        Me.ChkCatturato = New System.Windows.Forms.CheckBox()
        Me.ChkVisto = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChkBox = New System.Windows.Forms.CheckBox()
        Me.Txtall = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txtver = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.CmdApriLista = New System.Windows.Forms.Button()
        Me.TxtFileLista = New System.Windows.Forms.TextBox()
        Me.ChkInfo = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdShowList
        '
        Me.CmdShowList.BackColor = System.Drawing.Color.LightGreen
        Me.CmdShowList.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.CmdShowList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdShowList.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdShowList.Location = New System.Drawing.Point(17, 365)
        Me.CmdShowList.Name = "CmdShowList"
        Me.CmdShowList.Size = New System.Drawing.Size(122, 50)
        Me.CmdShowList.TabIndex = 0
        Me.CmdShowList.Text = "Mostra la lista!"
        Me.CmdShowList.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(160, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "...al n°"
        '
        'Cmb2
        '
        Me.Cmb2.FormattingEnabled = True
        Me.Cmb2.Location = New System.Drawing.Point(163, 121)
        Me.Cmb2.Name = "Cmb2"
        Me.Cmb2.Size = New System.Drawing.Size(63, 21)
        Me.Cmb2.TabIndex = 15
        '
        'Cmb1
        '
        Me.Cmb1.FormattingEnabled = True
        Me.Cmb1.Location = New System.Drawing.Point(34, 121)
        Me.Cmb1.Name = "Cmb1"
        Me.Cmb1.Size = New System.Drawing.Size(63, 21)
        Me.Cmb1.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Dal n°"
        '
        'CmdSaveList
        '
        Me.CmdSaveList.BackColor = System.Drawing.Color.PeachPuff
        Me.CmdSaveList.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CmdSaveList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdSaveList.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSaveList.Location = New System.Drawing.Point(161, 365)
        Me.CmdSaveList.Name = "CmdSaveList"
        Me.CmdSaveList.Size = New System.Drawing.Size(134, 50)
        Me.CmdSaveList.TabIndex = 12
        Me.CmdSaveList.Text = "Salva modifiche"
        Me.CmdSaveList.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkNote)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TxtNote)
        Me.GroupBox1.Controls.Add(Me.ChkEvento)
        Me.GroupBox1.Controls.Add(Me.ChkMegapietra)
        Me.GroupBox1.Controls.Add(Me.ChkAbNascosta)
        Me.GroupBox1.Controls.Add(Me.ChkGirl)
        Me.GroupBox1.Controls.Add(Me.ChkBoy)
        Me.GroupBox1.Controls.Add(Me.ChkShiny)
        Me.GroupBox1.Controls.Add(Me.ChkCatturato)
        Me.GroupBox1.Controls.Add(Me.ChkVisto)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(305, 211)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        '
        'ChkNote
        '
        Me.ChkNote.AutoSize = True
        Me.ChkNote.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkNote.Location = New System.Drawing.Point(16, 130)
        Me.ChkNote.Name = "ChkNote"
        Me.ChkNote.Size = New System.Drawing.Size(57, 20)
        Me.ChkNote.TabIndex = 32
        Me.ChkNote.Text = "Note"
        Me.ChkNote.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(192, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 13)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "(max. 60 caratteri)"
        '
        'TxtNote
        '
        Me.TxtNote.Enabled = False
        Me.TxtNote.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNote.Location = New System.Drawing.Point(16, 151)
        Me.TxtNote.MaxLength = 60
        Me.TxtNote.Multiline = True
        Me.TxtNote.Name = "TxtNote"
        Me.TxtNote.Size = New System.Drawing.Size(270, 46)
        Me.TxtNote.TabIndex = 29
        '
        'ChkEvento
        '
        Me.ChkEvento.AutoSize = True
        Me.ChkEvento.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEvento.Location = New System.Drawing.Point(180, 97)
        Me.ChkEvento.Name = "ChkEvento"
        Me.ChkEvento.Size = New System.Drawing.Size(72, 20)
        Me.ChkEvento.TabIndex = 28
        Me.ChkEvento.Text = "Evento"
        Me.ChkEvento.UseVisualStyleBackColor = True
        '
        'ChkMegapietra
        '
        Me.ChkMegapietra.AutoSize = True
        Me.ChkMegapietra.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMegapietra.Location = New System.Drawing.Point(180, 71)
        Me.ChkMegapietra.Name = "ChkMegapietra"
        Me.ChkMegapietra.Size = New System.Drawing.Size(101, 20)
        Me.ChkMegapietra.TabIndex = 27
        Me.ChkMegapietra.Text = "Megapietra"
        Me.ChkMegapietra.UseVisualStyleBackColor = True
        '
        'ChkAbNascosta
        '
        Me.ChkAbNascosta.AutoSize = True
        Me.ChkAbNascosta.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAbNascosta.Location = New System.Drawing.Point(16, 97)
        Me.ChkAbNascosta.Name = "ChkAbNascosta"
        Me.ChkAbNascosta.Size = New System.Drawing.Size(131, 20)
        Me.ChkAbNascosta.TabIndex = 26
        Me.ChkAbNascosta.Text = "Abilità Nascosta"
        Me.ChkAbNascosta.UseVisualStyleBackColor = True
        '
        'ChkGirl
        '
        Me.ChkGirl.AutoSize = True
        Me.ChkGirl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkGirl.Location = New System.Drawing.Point(180, 45)
        Me.ChkGirl.Name = "ChkGirl"
        Me.ChkGirl.Size = New System.Drawing.Size(82, 20)
        Me.ChkGirl.TabIndex = 25
        Me.ChkGirl.Text = "Femmina"
        Me.ChkGirl.UseVisualStyleBackColor = True
        '
        'ChkBoy
        '
        Me.ChkBoy.AutoSize = True
        Me.ChkBoy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkBoy.Location = New System.Drawing.Point(180, 19)
        Me.ChkBoy.Name = "ChkBoy"
        Me.ChkBoy.Size = New System.Drawing.Size(79, 20)
        Me.ChkBoy.TabIndex = 24
        Me.ChkBoy.Text = "Maschio"
        Me.ChkBoy.UseVisualStyleBackColor = True
        '
        'ChkShiny
        '
        Me.ChkShiny.AutoSize = True
        Me.ChkShiny.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkShiny.Location = New System.Drawing.Point(16, 71)
        Me.ChkShiny.Name = "ChkShiny"
        Me.ChkShiny.Size = New System.Drawing.Size(62, 20)
        Me.ChkShiny.TabIndex = 23
        Me.ChkShiny.Text = "Shiny"
        Me.ChkShiny.UseVisualStyleBackColor = True
        '
        'ChkCatturato
        '
        Me.ChkCatturato.AutoSize = True
        Me.ChkCatturato.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCatturato.Location = New System.Drawing.Point(16, 45)
        Me.ChkCatturato.Name = "ChkCatturato"
        Me.ChkCatturato.Size = New System.Drawing.Size(91, 20)
        Me.ChkCatturato.TabIndex = 22
        Me.ChkCatturato.Text = "Catturato"
        Me.ChkCatturato.UseVisualStyleBackColor = True
        '
        'ChkVisto
        '
        Me.ChkVisto.AutoSize = True
        Me.ChkVisto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkVisto.Location = New System.Drawing.Point(16, 19)
        Me.ChkVisto.Name = "ChkVisto"
        Me.ChkVisto.Size = New System.Drawing.Size(60, 20)
        Me.ChkVisto.TabIndex = 21
        Me.ChkVisto.Text = "Visto"
        Me.ChkVisto.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(48, 524)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(253, 13)
        Me.LinkLabel1.TabIndex = 22
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://forum.example/"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 503)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Sito ufficiale:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 480)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(307, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "---------------------------------------------------------------------------"
        '
        'ChkBox
        '
        Me.ChkBox.AutoSize = True
        Me.ChkBox.Checked = True
        Me.ChkBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBox.Location = New System.Drawing.Point(142, 124)
        Me.ChkBox.Name = "ChkBox"
        Me.ChkBox.Size = New System.Drawing.Size(15, 14)
        Me.ChkBox.TabIndex = 25
        Me.ChkBox.UseVisualStyleBackColor = True
        '
        'Txtall
        '
        Me.Txtall.Enabled = False
        Me.Txtall.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtall.Location = New System.Drawing.Point(84, 32)
        Me.Txtall.Name = "Txtall"
        Me.Txtall.Size = New System.Drawing.Size(142, 21)
        Me.Txtall.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Allenatore"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Versione"
        '
        'Txtver
        '
        Me.Txtver.Enabled = False
        Me.Txtver.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtver.Location = New System.Drawing.Point(84, 57)
        Me.Txtver.Name = "Txtver"
        Me.Txtver.Size = New System.Drawing.Size(142, 21)
        Me.Txtver.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(-3, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(323, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "-------------------------------------------------------------------------------"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 519)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 29)
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'CmdApriLista
        '
        Me.CmdApriLista.BackColor = System.Drawing.Color.Khaki
        Me.CmdApriLista.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.CmdApriLista.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdApriLista.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdApriLista.Location = New System.Drawing.Point(17, 443)
        Me.CmdApriLista.Name = "CmdApriLista"
        Me.CmdApriLista.Size = New System.Drawing.Size(90, 25)
        Me.CmdApriLista.TabIndex = 33
        Me.CmdApriLista.Text = "Apri lista..."
        Me.CmdApriLista.UseVisualStyleBackColor = False
        '
        'TxtFileLista
        '
        Me.TxtFileLista.Location = New System.Drawing.Point(116, 446)
        Me.TxtFileLista.Name = "TxtFileLista"
        Me.TxtFileLista.Size = New System.Drawing.Size(174, 20)
        Me.TxtFileLista.TabIndex = 34
        '
        'ChkInfo
        '
        Me.ChkInfo.AutoSize = True
        Me.ChkInfo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkInfo.Location = New System.Drawing.Point(15, 8)
        Me.ChkInfo.Name = "ChkInfo"
        Me.ChkInfo.Size = New System.Drawing.Size(53, 20)
        Me.ChkInfo.TabIndex = 35
        Me.ChkInfo.Text = "Info"
        Me.ChkInfo.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 565)
        Me.Controls.Add(Me.ChkInfo)
        Me.Controls.Add(Me.TxtFileLista)
        Me.Controls.Add(Me.CmdApriLista)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Txtver)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Txtall)
        Me.Controls.Add(Me.ChkBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Cmb2)
        Me.Controls.Add(Me.Cmb1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdSaveList)
        Me.Controls.Add(Me.CmdShowList)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "PokéLister v2.2 (Pokémon ORAS)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdShowList As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cmb2 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmdSaveList As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkCatturato As System.Windows.Forms.CheckBox
    Friend WithEvents ChkVisto As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents Txtall As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txtver As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ChkGirl As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBoy As System.Windows.Forms.CheckBox
    Friend WithEvents ChkShiny As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEvento As System.Windows.Forms.CheckBox
    Friend WithEvents ChkMegapietra As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAbNascosta As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtNote As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ChkNote As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CmdApriLista As System.Windows.Forms.Button
    Friend WithEvents TxtFileLista As System.Windows.Forms.TextBox
    Friend WithEvents ChkInfo As System.Windows.Forms.CheckBox

End Class
