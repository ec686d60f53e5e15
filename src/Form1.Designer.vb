<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.livello1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.livello2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.livello1.SuspendLayout()
        Me.livello2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel1.Location = New System.Drawing.Point(13, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(88, 62)
        Me.Panel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 26)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Inizio"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel2.Location = New System.Drawing.Point(54, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(26, 333)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel3.Location = New System.Drawing.Point(85, 65)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(385, 13)
        Me.Panel3.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel4.Location = New System.Drawing.Point(224, 90)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(385, 13)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel5.Location = New System.Drawing.Point(546, 65)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(292, 13)
        Me.Panel5.TabIndex = 4
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel6.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel6.Location = New System.Drawing.Point(810, 68)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(28, 174)
        Me.Panel6.TabIndex = 5
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel7.Location = New System.Drawing.Point(560, 65)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(15, 38)
        Me.Panel7.TabIndex = 6
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel8.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel8.Location = New System.Drawing.Point(454, 64)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(15, 38)
        Me.Panel8.TabIndex = 7
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel9.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel9.Location = New System.Drawing.Point(224, 62)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(15, 85)
        Me.Panel9.TabIndex = 8
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel10.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel10.Location = New System.Drawing.Point(137, 134)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(653, 13)
        Me.Panel10.TabIndex = 4
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel11.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel11.Location = New System.Drawing.Point(54, 412)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(385, 17)
        Me.Panel11.TabIndex = 4
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel12.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel12.Location = New System.Drawing.Point(197, 255)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(23, 171)
        Me.Panel12.TabIndex = 9
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel13.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel13.Location = New System.Drawing.Point(197, 348)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(361, 31)
        Me.Panel13.TabIndex = 4
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel14.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel14.Location = New System.Drawing.Point(137, 324)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(202, 13)
        Me.Panel14.TabIndex = 4
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel15.Controls.Add(Me.Button2)
        Me.Panel15.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel15.Location = New System.Drawing.Point(116, 172)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(76, 46)
        Me.Panel15.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(9, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 26)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "▣ "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel16.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel16.Location = New System.Drawing.Point(137, 252)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(11, 85)
        Me.Panel16.TabIndex = 9
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel17.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel17.Location = New System.Drawing.Point(137, 252)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(55, 10)
        Me.Panel17.TabIndex = 4
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel18.Location = New System.Drawing.Point(181, 175)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(10, 85)
        Me.Panel18.TabIndex = 9
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel19.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel19.Location = New System.Drawing.Point(535, 240)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(23, 139)
        Me.Panel19.TabIndex = 10
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel20.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel20.Location = New System.Drawing.Point(257, 299)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(301, 19)
        Me.Panel20.TabIndex = 5
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel21.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel21.Location = New System.Drawing.Point(356, 243)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(202, 13)
        Me.Panel21.TabIndex = 5
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel22.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel22.Location = New System.Drawing.Point(432, 221)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(202, 13)
        Me.Panel22.TabIndex = 6
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel23.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel23.Location = New System.Drawing.Point(574, 221)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(23, 220)
        Me.Panel23.TabIndex = 11
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel24.Location = New System.Drawing.Point(603, 221)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(23, 183)
        Me.Panel24.TabIndex = 12
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel25.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel25.Location = New System.Drawing.Point(432, 221)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(22, 32)
        Me.Panel25.TabIndex = 10
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel26.Location = New System.Drawing.Point(574, 428)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(170, 13)
        Me.Panel26.TabIndex = 7
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel27.Controls.Add(Me.Panel33)
        Me.Panel27.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel27.Location = New System.Drawing.Point(750, 373)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(88, 68)
        Me.Panel27.TabIndex = 1
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Aqua
        Me.Panel33.Controls.Add(Me.Label2)
        Me.Panel33.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.Panel33.Location = New System.Drawing.Point(15, 8)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(55, 48)
        Me.Panel33.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Monotype Corsiva", 13.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 21)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Arrivo"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel28.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel28.Location = New System.Drawing.Point(785, 153)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(23, 226)
        Me.Panel28.TabIndex = 13
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel29.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel29.Location = New System.Drawing.Point(666, 175)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(27, 239)
        Me.Panel29.TabIndex = 13
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel30.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel30.Location = New System.Drawing.Point(666, 388)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(100, 26)
        Me.Panel30.TabIndex = 2
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel31.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel31.Location = New System.Drawing.Point(257, 175)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(23, 143)
        Me.Panel31.TabIndex = 10
        Me.Panel31.Visible = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.SystemColors.Highlight
        Me.Panel32.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel32.Location = New System.Drawing.Point(257, 172)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(436, 19)
        Me.Panel32.TabIndex = 6
        Me.Panel32.Visible = False
        '
        'livello1
        '
        Me.livello1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.livello1.Controls.Add(Me.Label5)
        Me.livello1.Controls.Add(Me.Label4)
        Me.livello1.Controls.Add(Me.Label3)
        Me.livello1.Controls.Add(Me.Panel32)
        Me.livello1.Controls.Add(Me.Panel1)
        Me.livello1.Controls.Add(Me.Panel31)
        Me.livello1.Controls.Add(Me.Panel2)
        Me.livello1.Controls.Add(Me.Panel30)
        Me.livello1.Controls.Add(Me.Panel3)
        Me.livello1.Controls.Add(Me.Panel29)
        Me.livello1.Controls.Add(Me.Panel4)
        Me.livello1.Controls.Add(Me.Panel28)
        Me.livello1.Controls.Add(Me.Panel5)
        Me.livello1.Controls.Add(Me.Panel27)
        Me.livello1.Controls.Add(Me.Panel6)
        Me.livello1.Controls.Add(Me.Panel26)
        Me.livello1.Controls.Add(Me.Panel7)
        Me.livello1.Controls.Add(Me.Panel25)
        Me.livello1.Controls.Add(Me.Panel8)
        Me.livello1.Controls.Add(Me.Panel24)
        Me.livello1.Controls.Add(Me.Panel9)
        Me.livello1.Controls.Add(Me.Panel23)
        Me.livello1.Controls.Add(Me.Panel10)
        Me.livello1.Controls.Add(Me.Panel22)
        Me.livello1.Controls.Add(Me.Panel11)
        Me.livello1.Controls.Add(Me.Panel21)
        Me.livello1.Controls.Add(Me.Panel12)
        Me.livello1.Controls.Add(Me.Panel20)
        Me.livello1.Controls.Add(Me.Panel13)
        Me.livello1.Controls.Add(Me.Panel19)
        Me.livello1.Controls.Add(Me.Panel14)
        Me.livello1.Controls.Add(Me.Panel18)
        Me.livello1.Controls.Add(Me.Panel15)
        Me.livello1.Controls.Add(Me.Panel17)
        Me.livello1.Controls.Add(Me.Panel16)
        Me.livello1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.livello1.Location = New System.Drawing.Point(0, 0)
        Me.livello1.Name = "livello1"
        Me.livello1.Size = New System.Drawing.Size(865, 456)
        Me.livello1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.Cursor = System.Windows.Forms.Cursors.PanSouth
        Me.Label5.Font = New System.Drawing.Font("Algerian", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(721, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 20)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Come si gioca?"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Gigi", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(514, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 27)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "By Veltefen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Magneto", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(249, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(273, 48)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Labirinto 2"
        '
        'livello2
        '
        Me.livello2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.livello2.Controls.Add(Me.Label6)
        Me.livello2.Controls.Add(Me.Label1)
        Me.livello2.Controls.Add(Me.Button3)
        Me.livello2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.livello2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.livello2.Location = New System.Drawing.Point(0, 0)
        Me.livello2.Name = "livello2"
        Me.livello2.Size = New System.Drawing.Size(865, 456)
        Me.livello2.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.No
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(315, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 26)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "in arrivo presto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.No
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(198, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(436, 46)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "livello 2 - in costruzione"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(327, 224)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(143, 52)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Torna al livello 1"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(865, 456)
        Me.Controls.Add(Me.livello1)
        Me.Controls.Add(Me.livello2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Labirinto 2.0"
        Me.Panel1.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.livello1.ResumeLayout(False)
        Me.livello1.PerformLayout()
        Me.livello2.ResumeLayout(False)
        Me.livello2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel20 As Panel
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Panel24 As Panel
    Friend WithEvents Panel25 As Panel
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Panel27 As Panel
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Panel32 As Panel
    Friend WithEvents livello1 As Panel
    Friend WithEvents livello2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label6 As Label
End Class
