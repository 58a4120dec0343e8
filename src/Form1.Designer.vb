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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonBack = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ButtonSpace = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TastoAddWord = New System.Windows.Forms.Button()
        Me.ListWords = New System.Windows.Forms.ListBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSpeak = New System.Windows.Forms.Button()
        Me.TASTOCANCTEXT = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonBack, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button9, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button8, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonSpace, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.64103!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.64103!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.64103!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.07692!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(434, 274)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ButtonBack
        '
        Me.ButtonBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBack.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonBack.FlatAppearance.BorderSize = 2
        Me.ButtonBack.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.ButtonBack.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBack.Location = New System.Drawing.Point(291, 213)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(140, 58)
        Me.ButtonBack.TabIndex = 13
        Me.ButtonBack.Text = "CANC"
        Me.ButtonBack.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(291, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 64)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "3 ( D E F ) "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button9.FlatAppearance.BorderSize = 2
        Me.Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(291, 143)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(140, 64)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "9 ( W X Y Z )"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button8.FlatAppearance.BorderSize = 2
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(147, 143)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(138, 64)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "8 ( T U V ) "
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button7.FlatAppearance.BorderSize = 2
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(3, 143)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(138, 64)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "7 ( P Q R S ) "
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button6.FlatAppearance.BorderSize = 2
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button6.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(291, 73)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(140, 64)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "6 ( M N O )"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.BorderSize = 2
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(147, 73)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(138, 64)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "5 ( J K L )"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(3, 73)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(138, 64)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "4 ( G H I )"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 64)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "1 ( . , ? ) "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.Button2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(147, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 64)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "2 ( A B C )"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ButtonSpace
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ButtonSpace, 2)
        Me.ButtonSpace.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSpace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonSpace.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonSpace.FlatAppearance.BorderSize = 2
        Me.ButtonSpace.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.ButtonSpace.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSpace.Location = New System.Drawing.Point(3, 213)
        Me.ButtonSpace.Name = "ButtonSpace"
        Me.ButtonSpace.Size = New System.Drawing.Size(282, 58)
        Me.ButtonSpace.TabIndex = 12
        Me.ButtonSpace.Text = "SPAZIO"
        Me.ButtonSpace.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 58.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 41.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(440, 481)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TastoAddWord, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ListWords, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox1, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 283)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(434, 195)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'TastoAddWord
        '
        Me.TastoAddWord.Cursor = System.Windows.Forms.Cursors.Default
        Me.TastoAddWord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TastoAddWord.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.TastoAddWord.FlatAppearance.BorderSize = 2
        Me.TastoAddWord.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.TastoAddWord.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TastoAddWord.Location = New System.Drawing.Point(3, 148)
        Me.TastoAddWord.Name = "TastoAddWord"
        Me.TastoAddWord.Size = New System.Drawing.Size(154, 44)
        Me.TastoAddWord.TabIndex = 15
        Me.TastoAddWord.Text = "ADD"
        Me.TastoAddWord.UseVisualStyleBackColor = True
        '
        'ListWords
        '
        Me.ListWords.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListWords.FormattingEnabled = True
        Me.ListWords.ItemHeight = 23
        Me.ListWords.Location = New System.Drawing.Point(3, 3)
        Me.ListWords.Name = "ListWords"
        Me.ListWords.Size = New System.Drawing.Size(154, 139)
        Me.ListWords.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(163, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(268, 139)
        Me.TextBox1.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(120, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(8, 4)
        Me.ListBox1.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TASTOCANCTEXT)
        Me.Panel1.Controls.Add(Me.ButtonSpeak)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(163, 148)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(268, 44)
        Me.Panel1.TabIndex = 18
        '
        'ButtonSpeak
        '
        Me.ButtonSpeak.BackColor = System.Drawing.Color.White
        Me.ButtonSpeak.BackgroundImage = CType(resources.GetObject("ButtonSpeak.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSpeak.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSpeak.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSpeak.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonSpeak.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.ButtonSpeak.FlatAppearance.BorderSize = 2
        Me.ButtonSpeak.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.ButtonSpeak.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSpeak.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSpeak.Location = New System.Drawing.Point(0, 0)
        Me.ButtonSpeak.Name = "ButtonSpeak"
        Me.ButtonSpeak.Size = New System.Drawing.Size(141, 44)
        Me.ButtonSpeak.TabIndex = 15
        Me.ButtonSpeak.Text = "PARLA"
        Me.ButtonSpeak.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSpeak.UseVisualStyleBackColor = False
        '
        'TASTOCANCTEXT
        '
        Me.TASTOCANCTEXT.Cursor = System.Windows.Forms.Cursors.Default
        Me.TASTOCANCTEXT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TASTOCANCTEXT.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.TASTOCANCTEXT.FlatAppearance.BorderSize = 2
        Me.TASTOCANCTEXT.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.TASTOCANCTEXT.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TASTOCANCTEXT.Location = New System.Drawing.Point(141, 0)
        Me.TASTOCANCTEXT.Name = "TASTOCANCTEXT"
        Me.TASTOCANCTEXT.Size = New System.Drawing.Size(127, 44)
        Me.TASTOCANCTEXT.TabIndex = 17
        Me.TASTOCANCTEXT.Text = "DEL"
        Me.TASTOCANCTEXT.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 481)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Name = "Form1"
        Me.Text = "T9 NET"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonSpace As System.Windows.Forms.Button
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ListWords As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TastoAddWord As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TASTOCANCTEXT As System.Windows.Forms.Button
    Friend WithEvents ButtonSpeak As System.Windows.Forms.Button

End Class
