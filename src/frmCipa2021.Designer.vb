<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCipa2021
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCipa2021))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnConfirmar = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnN8 = New System.Windows.Forms.Button()
        Me.btnN4 = New System.Windows.Forms.Button()
        Me.btnN2 = New System.Windows.Forms.Button()
        Me.btnN6 = New System.Windows.Forms.Button()
        Me.btnN9 = New System.Windows.Forms.Button()
        Me.btnN5 = New System.Windows.Forms.Button()
        Me.btnN3 = New System.Windows.Forms.Button()
        Me.btnN7 = New System.Windows.Forms.Button()
        Me.btnN1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtVotos = New System.Windows.Forms.TextBox()
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.txtCodigo = New System.Windows.Forms.TextBox()
        Me.dgwCarrega = New System.Windows.Forms.DataGridView()
        Me.picAllex = New System.Windows.Forms.PictureBox()
        Me.lblAllex = New System.Windows.Forms.Label()
        Me.lblDani = New System.Windows.Forms.Label()
        Me.picDanielle = New System.Windows.Forms.PictureBox()
        Me.lblJoel = New System.Windows.Forms.Label()
        Me.picJoel = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMaristela = New System.Windows.Forms.Label()
        Me.picMaristela = New System.Windows.Forms.PictureBox()
        Me.lblMarinho = New System.Windows.Forms.Label()
        Me.picMarinho = New System.Windows.Forms.PictureBox()
        Me.lblNeide = New System.Windows.Forms.Label()
        Me.picNeide = New System.Windows.Forms.PictureBox()
        Me.lblVander = New System.Windows.Forms.Label()
        Me.picVander = New System.Windows.Forms.PictureBox()
        Me.lblSalete = New System.Windows.Forms.Label()
        Me.picSalete = New System.Windows.Forms.PictureBox()
        Me.lblSheila = New System.Windows.Forms.Label()
        Me.picSheila = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.labelV2 = New System.Windows.Forms.Label()
        Me.lblSalete2 = New System.Windows.Forms.Label()
        Me.lblSheila2 = New System.Windows.Forms.Label()
        Me.lblNeide2 = New System.Windows.Forms.Label()
        Me.lblMaristela2 = New System.Windows.Forms.Label()
        Me.lblJoel2 = New System.Windows.Forms.Label()
        Me.lblAllex2 = New System.Windows.Forms.Label()
        Me.lblDani2 = New System.Windows.Forms.Label()
        Me.lblMarinho2 = New System.Windows.Forms.Label()
        Me.txtTotalVoto = New System.Windows.Forms.TextBox()
        Me.lblRelatorio = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.dgwCarrega, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAllex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDanielle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJoel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMaristela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMarinho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNeide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVander, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSalete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSheila, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Controls.Add(Me.btnConfirmar)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.btnN8)
        Me.Panel1.Controls.Add(Me.btnN4)
        Me.Panel1.Controls.Add(Me.btnN2)
        Me.Panel1.Controls.Add(Me.btnN6)
        Me.Panel1.Controls.Add(Me.btnN9)
        Me.Panel1.Controls.Add(Me.btnN5)
        Me.Panel1.Controls.Add(Me.btnN3)
        Me.Panel1.Controls.Add(Me.btnN7)
        Me.Panel1.Controls.Add(Me.btnN1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.txtVotos)
        Me.Panel1.Controls.Add(Me.txtNome)
        Me.Panel1.Controls.Add(Me.txtCodigo)
        Me.Panel1.Location = New System.Drawing.Point(724, 252)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(464, 485)
        Me.Panel1.TabIndex = 0
        '
        'btnConfirmar
        '
        Me.btnConfirmar.BackColor = System.Drawing.Color.Green
        Me.btnConfirmar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConfirmar.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmar.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnConfirmar.Location = New System.Drawing.Point(21, 405)
        Me.btnConfirmar.Name = "btnConfirmar"
        Me.btnConfirmar.Size = New System.Drawing.Size(427, 70)
        Me.btnConfirmar.TabIndex = 9
        Me.btnConfirmar.Text = "CONFIRMA"
        Me.btnConfirmar.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(-580, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 39)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(-308, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 39)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "8"
        '
        'btnN8
        '
        Me.btnN8.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN8.Enabled = False
        Me.btnN8.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN8.Location = New System.Drawing.Point(175, 17)
        Me.btnN8.Name = "btnN8"
        Me.btnN8.Size = New System.Drawing.Size(112, 110)
        Me.btnN8.TabIndex = 10
        Me.btnN8.Text = "8"
        Me.btnN8.UseVisualStyleBackColor = False
        '
        'btnN4
        '
        Me.btnN4.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN4.Enabled = False
        Me.btnN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN4.Location = New System.Drawing.Point(15, 147)
        Me.btnN4.Name = "btnN4"
        Me.btnN4.Size = New System.Drawing.Size(112, 110)
        Me.btnN4.TabIndex = 12
        Me.btnN4.Text = "4"
        Me.btnN4.UseVisualStyleBackColor = False
        '
        'btnN2
        '
        Me.btnN2.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN2.Enabled = False
        Me.btnN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN2.Location = New System.Drawing.Point(175, 277)
        Me.btnN2.Name = "btnN2"
        Me.btnN2.Size = New System.Drawing.Size(112, 110)
        Me.btnN2.TabIndex = 13
        Me.btnN2.Text = "2"
        Me.btnN2.UseVisualStyleBackColor = False
        '
        'btnN6
        '
        Me.btnN6.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN6.Enabled = False
        Me.btnN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN6.Location = New System.Drawing.Point(335, 147)
        Me.btnN6.Name = "btnN6"
        Me.btnN6.Size = New System.Drawing.Size(112, 110)
        Me.btnN6.TabIndex = 18
        Me.btnN6.Text = "6"
        Me.btnN6.UseVisualStyleBackColor = False
        '
        'btnN9
        '
        Me.btnN9.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN9.Enabled = False
        Me.btnN9.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN9.Location = New System.Drawing.Point(335, 17)
        Me.btnN9.Name = "btnN9"
        Me.btnN9.Size = New System.Drawing.Size(112, 110)
        Me.btnN9.TabIndex = 17
        Me.btnN9.Text = "9"
        Me.btnN9.UseVisualStyleBackColor = False
        '
        'btnN5
        '
        Me.btnN5.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN5.Enabled = False
        Me.btnN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN5.Location = New System.Drawing.Point(175, 147)
        Me.btnN5.Name = "btnN5"
        Me.btnN5.Size = New System.Drawing.Size(112, 110)
        Me.btnN5.TabIndex = 15
        Me.btnN5.Text = "5"
        Me.btnN5.UseVisualStyleBackColor = False
        '
        'btnN3
        '
        Me.btnN3.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN3.Enabled = False
        Me.btnN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN3.Location = New System.Drawing.Point(335, 277)
        Me.btnN3.Name = "btnN3"
        Me.btnN3.Size = New System.Drawing.Size(112, 110)
        Me.btnN3.TabIndex = 16
        Me.btnN3.Text = "3"
        Me.btnN3.UseVisualStyleBackColor = False
        '
        'btnN7
        '
        Me.btnN7.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN7.Enabled = False
        Me.btnN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN7.Location = New System.Drawing.Point(15, 17)
        Me.btnN7.Name = "btnN7"
        Me.btnN7.Size = New System.Drawing.Size(112, 110)
        Me.btnN7.TabIndex = 11
        Me.btnN7.Text = "7"
        Me.btnN7.UseVisualStyleBackColor = False
        '
        'btnN1
        '
        Me.btnN1.BackColor = System.Drawing.Color.SkyBlue
        Me.btnN1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnN1.Enabled = False
        Me.btnN1.FlatAppearance.BorderColor = System.Drawing.Color.MintCream
        Me.btnN1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 66.25!, System.Drawing.FontStyle.Bold)
        Me.btnN1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnN1.Location = New System.Drawing.Point(15, 277)
        Me.btnN1.Name = "btnN1"
        Me.btnN1.Size = New System.Drawing.Size(112, 110)
        Me.btnN1.TabIndex = 2
        Me.btnN1.Text = "1"
        Me.btnN1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft YaHei", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(30, 415)
        Me.TextBox1.MaxLength = 2
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(48, 54)
        Me.TextBox1.TabIndex = 41
        '
        'txtVotos
        '
        Me.txtVotos.Location = New System.Drawing.Point(41, 28)
        Me.txtVotos.Name = "txtVotos"
        Me.txtVotos.Size = New System.Drawing.Size(86, 20)
        Me.txtVotos.TabIndex = 40
        Me.txtVotos.Visible = False
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(41, 80)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(86, 20)
        Me.txtNome.TabIndex = 40
        Me.txtNome.Visible = False
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(41, 54)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(86, 20)
        Me.txtCodigo.TabIndex = 40
        Me.txtCodigo.Visible = False
        '
        'dgwCarrega
        '
        Me.dgwCarrega.AllowUserToAddRows = False
        Me.dgwCarrega.AllowUserToDeleteRows = False
        Me.dgwCarrega.AllowUserToResizeColumns = False
        Me.dgwCarrega.AllowUserToResizeRows = False
        Me.dgwCarrega.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgwCarrega.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgwCarrega.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.25!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwCarrega.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgwCarrega.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwCarrega.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.25!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgwCarrega.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgwCarrega.Location = New System.Drawing.Point(119, 138)
        Me.dgwCarrega.MultiSelect = False
        Me.dgwCarrega.Name = "dgwCarrega"
        Me.dgwCarrega.ReadOnly = True
        Me.dgwCarrega.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 70.25!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwCarrega.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgwCarrega.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgwCarrega.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgwCarrega.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgwCarrega.Size = New System.Drawing.Size(750, 522)
        Me.dgwCarrega.TabIndex = 39
        '
        'picAllex
        '
        Me.picAllex.Image = CType(resources.GetObject("picAllex.Image"), System.Drawing.Image)
        Me.picAllex.Location = New System.Drawing.Point(13, 50)
        Me.picAllex.Name = "picAllex"
        Me.picAllex.Size = New System.Drawing.Size(161, 172)
        Me.picAllex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAllex.TabIndex = 19
        Me.picAllex.TabStop = False
        '
        'lblAllex
        '
        Me.lblAllex.AutoSize = True
        Me.lblAllex.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblAllex.Location = New System.Drawing.Point(15, 229)
        Me.lblAllex.Name = "lblAllex"
        Me.lblAllex.Size = New System.Drawing.Size(149, 25)
        Me.lblAllex.TabIndex = 20
        Me.lblAllex.Text = "1. Aldo Lima"
        '
        'lblDani
        '
        Me.lblDani.AutoSize = True
        Me.lblDani.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblDani.Location = New System.Drawing.Point(267, 229)
        Me.lblDani.Name = "lblDani"
        Me.lblDani.Size = New System.Drawing.Size(199, 25)
        Me.lblDani.TabIndex = 22
        Me.lblDani.Text = "2. Beatriz Prado"
        '
        'picDanielle
        '
        Me.picDanielle.Image = CType(resources.GetObject("picDanielle.Image"), System.Drawing.Image)
        Me.picDanielle.Location = New System.Drawing.Point(286, 50)
        Me.picDanielle.Name = "picDanielle"
        Me.picDanielle.Size = New System.Drawing.Size(161, 172)
        Me.picDanielle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDanielle.TabIndex = 21
        Me.picDanielle.TabStop = False
        '
        'lblJoel
        '
        Me.lblJoel.AutoSize = True
        Me.lblJoel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblJoel.Location = New System.Drawing.Point(564, 229)
        Me.lblJoel.Name = "lblJoel"
        Me.lblJoel.Size = New System.Drawing.Size(151, 25)
        Me.lblJoel.TabIndex = 24
        Me.lblJoel.Text = "3. Caio Nunes"
        '
        'picJoel
        '
        Me.picJoel.Image = CType(resources.GetObject("picJoel.Image"), System.Drawing.Image)
        Me.picJoel.Location = New System.Drawing.Point(559, 50)
        Me.picJoel.Name = "picJoel"
        Me.picJoel.Size = New System.Drawing.Size(161, 172)
        Me.picJoel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picJoel.TabIndex = 23
        Me.picJoel.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(185, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(717, 25)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Sistema de Votação da CIPA 2021 - Colégio Exemplo"
        '
        'lblMaristela
        '
        Me.lblMaristela.AutoSize = True
        Me.lblMaristela.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.lblMaristela.Location = New System.Drawing.Point(532, 455)
        Me.lblMaristela.Name = "lblMaristela"
        Me.lblMaristela.Size = New System.Drawing.Size(214, 20)
        Me.lblMaristela.TabIndex = 31
        Me.lblMaristela.Text = "6. Fernanda Souza"
        '
        'picMaristela
        '
        Me.picMaristela.Image = CType(resources.GetObject("picMaristela.Image"), System.Drawing.Image)
        Me.picMaristela.Location = New System.Drawing.Point(559, 280)
        Me.picMaristela.Name = "picMaristela"
        Me.picMaristela.Size = New System.Drawing.Size(161, 172)
        Me.picMaristela.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picMaristela.TabIndex = 30
        Me.picMaristela.TabStop = False
        '
        'lblMarinho
        '
        Me.lblMarinho.AutoSize = True
        Me.lblMarinho.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarinho.Location = New System.Drawing.Point(267, 450)
        Me.lblMarinho.Name = "lblMarinho"
        Me.lblMarinho.Size = New System.Drawing.Size(199, 25)
        Me.lblMarinho.TabIndex = 29
        Me.lblMarinho.Text = "5. Eduardo Ramos"
        '
        'picMarinho
        '
        Me.picMarinho.Image = CType(resources.GetObject("picMarinho.Image"), System.Drawing.Image)
        Me.picMarinho.Location = New System.Drawing.Point(286, 280)
        Me.picMarinho.Name = "picMarinho"
        Me.picMarinho.Size = New System.Drawing.Size(161, 172)
        Me.picMarinho.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picMarinho.TabIndex = 28
        Me.picMarinho.TabStop = False
        '
        'lblNeide
        '
        Me.lblNeide.AutoSize = True
        Me.lblNeide.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblNeide.Location = New System.Drawing.Point(1, 450)
        Me.lblNeide.Name = "lblNeide"
        Me.lblNeide.Size = New System.Drawing.Size(185, 25)
        Me.lblNeide.TabIndex = 27
        Me.lblNeide.Text = "4. Diana Costa"
        '
        'picNeide
        '
        Me.picNeide.Image = CType(resources.GetObject("picNeide.Image"), System.Drawing.Image)
        Me.picNeide.Location = New System.Drawing.Point(13, 280)
        Me.picNeide.Name = "picNeide"
        Me.picNeide.Size = New System.Drawing.Size(161, 172)
        Me.picNeide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNeide.TabIndex = 26
        Me.picNeide.TabStop = False
        '
        'lblVander
        '
        Me.lblVander.AutoSize = True
        Me.lblVander.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblVander.Location = New System.Drawing.Point(539, 667)
        Me.lblVander.Name = "lblVander"
        Me.lblVander.Size = New System.Drawing.Size(200, 25)
        Me.lblVander.TabIndex = 37
        Me.lblVander.Text = "9. Igor Freitas"
        '
        'picVander
        '
        Me.picVander.Image = CType(resources.GetObject("picVander.Image"), System.Drawing.Image)
        Me.picVander.Location = New System.Drawing.Point(559, 488)
        Me.picVander.Name = "picVander"
        Me.picVander.Size = New System.Drawing.Size(161, 172)
        Me.picVander.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVander.TabIndex = 36
        Me.picVander.TabStop = False
        '
        'lblSalete
        '
        Me.lblSalete.AutoSize = True
        Me.lblSalete.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblSalete.Location = New System.Drawing.Point(280, 667)
        Me.lblSalete.Name = "lblSalete"
        Me.lblSalete.Size = New System.Drawing.Size(165, 25)
        Me.lblSalete.TabIndex = 35
        Me.lblSalete.Text = "8. Helena Dias"
        '
        'picSalete
        '
        Me.picSalete.Image = CType(resources.GetObject("picSalete.Image"), System.Drawing.Image)
        Me.picSalete.Location = New System.Drawing.Point(286, 488)
        Me.picSalete.Name = "picSalete"
        Me.picSalete.Size = New System.Drawing.Size(161, 172)
        Me.picSalete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSalete.TabIndex = 34
        Me.picSalete.TabStop = False
        '
        'lblSheila
        '
        Me.lblSheila.AutoSize = True
        Me.lblSheila.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblSheila.Location = New System.Drawing.Point(-2, 667)
        Me.lblSheila.Name = "lblSheila"
        Me.lblSheila.Size = New System.Drawing.Size(191, 25)
        Me.lblSheila.TabIndex = 33
        Me.lblSheila.Text = "7. Gabriela Reis"
        '
        'picSheila
        '
        Me.picSheila.Image = CType(resources.GetObject("picSheila.Image"), System.Drawing.Image)
        Me.picSheila.Location = New System.Drawing.Point(13, 488)
        Me.picSheila.Name = "picSheila"
        Me.picSheila.Size = New System.Drawing.Size(161, 172)
        Me.picSheila.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSheila.TabIndex = 32
        Me.picSheila.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(23, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(402, 26)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Para votar digite o número escolhido"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Maroon
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(726, 213)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(463, 33)
        Me.Panel2.TabIndex = 38
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(726, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(463, 172)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'labelV2
        '
        Me.labelV2.AutoSize = True
        Me.labelV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 55.25!, System.Drawing.FontStyle.Bold)
        Me.labelV2.Location = New System.Drawing.Point(87, 575)
        Me.labelV2.Name = "labelV2"
        Me.labelV2.Size = New System.Drawing.Size(642, 85)
        Me.labelV2.TabIndex = 37
        Me.labelV2.Text = "9. Igor Freitas"
        '
        'lblSalete2
        '
        Me.lblSalete2.AutoSize = True
        Me.lblSalete2.Font = New System.Drawing.Font("Microsoft Sans Serif", 55.25!, System.Drawing.FontStyle.Bold)
        Me.lblSalete2.Location = New System.Drawing.Point(146, 577)
        Me.lblSalete2.Name = "lblSalete2"
        Me.lblSalete2.Size = New System.Drawing.Size(525, 85)
        Me.lblSalete2.TabIndex = 35
        Me.lblSalete2.Text = "8. Helena Dias"
        '
        'lblSheila2
        '
        Me.lblSheila2.AutoSize = True
        Me.lblSheila2.Font = New System.Drawing.Font("Microsoft Sans Serif", 55.25!, System.Drawing.FontStyle.Bold)
        Me.lblSheila2.Location = New System.Drawing.Point(104, 571)
        Me.lblSheila2.Name = "lblSheila2"
        Me.lblSheila2.Size = New System.Drawing.Size(609, 85)
        Me.lblSheila2.TabIndex = 33
        Me.lblSheila2.Text = "7. Gabriela Reis"
        '
        'lblNeide2
        '
        Me.lblNeide2.AutoSize = True
        Me.lblNeide2.Font = New System.Drawing.Font("Microsoft Sans Serif", 55.25!, System.Drawing.FontStyle.Bold)
        Me.lblNeide2.Location = New System.Drawing.Point(112, 575)
        Me.lblNeide2.Name = "lblNeide2"
        Me.lblNeide2.Size = New System.Drawing.Size(592, 85)
        Me.lblNeide2.TabIndex = 27
        Me.lblNeide2.Text = "4. Diana Costa"
        '
        'lblMaristela2
        '
        Me.lblMaristela2.AutoSize = True
        Me.lblMaristela2.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.25!, System.Drawing.FontStyle.Bold)
        Me.lblMaristela2.Location = New System.Drawing.Point(51, 590)
        Me.lblMaristela2.Name = "lblMaristela2"
        Me.lblMaristela2.Size = New System.Drawing.Size(715, 70)
        Me.lblMaristela2.TabIndex = 31
        Me.lblMaristela2.Text = "6. Fernanda Souza"
        '
        'lblJoel2
        '
        Me.lblJoel2.AutoSize = True
        Me.lblJoel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 55.25!, System.Drawing.FontStyle.Bold)
        Me.lblJoel2.Location = New System.Drawing.Point(168, 575)
        Me.lblJoel2.Name = "lblJoel2"
        Me.lblJoel2.Size = New System.Drawing.Size(481, 85)
        Me.lblJoel2.TabIndex = 24
        Me.lblJoel2.Text = "3. Caio Nunes"
        '
        'lblAllex2
        '
        Me.lblAllex2.AutoSize = True
        Me.lblAllex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 55.25!, System.Drawing.FontStyle.Bold)
        Me.lblAllex2.Location = New System.Drawing.Point(171, 575)
        Me.lblAllex2.Name = "lblAllex2"
        Me.lblAllex2.Size = New System.Drawing.Size(474, 85)
        Me.lblAllex2.TabIndex = 20
        Me.lblAllex2.Text = "1. Aldo Lima"
        '
        'lblDani2
        '
        Me.lblDani2.AutoSize = True
        Me.lblDani2.Font = New System.Drawing.Font("Microsoft Sans Serif", 55.25!, System.Drawing.FontStyle.Bold)
        Me.lblDani2.Location = New System.Drawing.Point(90, 575)
        Me.lblDani2.Name = "lblDani2"
        Me.lblDani2.Size = New System.Drawing.Size(637, 85)
        Me.lblDani2.TabIndex = 40
        Me.lblDani2.Text = "2. Beatriz Prado"
        '
        'lblMarinho2
        '
        Me.lblMarinho2.AutoSize = True
        Me.lblMarinho2.Font = New System.Drawing.Font("Microsoft Sans Serif", 55.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarinho2.Location = New System.Drawing.Point(89, 575)
        Me.lblMarinho2.Name = "lblMarinho2"
        Me.lblMarinho2.Size = New System.Drawing.Size(638, 85)
        Me.lblMarinho2.TabIndex = 42
        Me.lblMarinho2.Text = "5. Eduardo Ramos"
        '
        'txtTotalVoto
        '
        Me.txtTotalVoto.Font = New System.Drawing.Font("Microsoft YaHei", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVoto.Location = New System.Drawing.Point(119, 658)
        Me.txtTotalVoto.Name = "txtTotalVoto"
        Me.txtTotalVoto.Size = New System.Drawing.Size(732, 54)
        Me.txtTotalVoto.TabIndex = 41
        Me.txtTotalVoto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalVoto.Visible = False
        '
        'lblRelatorio
        '
        Me.lblRelatorio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRelatorio.AutoSize = True
        Me.lblRelatorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.lblRelatorio.Location = New System.Drawing.Point(12, 84)
        Me.lblRelatorio.Name = "lblRelatorio"
        Me.lblRelatorio.Size = New System.Drawing.Size(587, 25)
        Me.lblRelatorio.TabIndex = 25
        Me.lblRelatorio.Text = "Relatório da quantidade de Votos por Canditato - 2021"
        '
        'frmCipa2021
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1201, 749)
        Me.Controls.Add(Me.txtTotalVoto)
        Me.Controls.Add(Me.lblMarinho2)
        Me.Controls.Add(Me.lblDani2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.labelV2)
        Me.Controls.Add(Me.lblVander)
        Me.Controls.Add(Me.picVander)
        Me.Controls.Add(Me.lblSalete2)
        Me.Controls.Add(Me.lblSalete)
        Me.Controls.Add(Me.picSalete)
        Me.Controls.Add(Me.lblSheila2)
        Me.Controls.Add(Me.lblSheila)
        Me.Controls.Add(Me.picSheila)
        Me.Controls.Add(Me.lblMaristela2)
        Me.Controls.Add(Me.lblMaristela)
        Me.Controls.Add(Me.picMaristela)
        Me.Controls.Add(Me.lblMarinho)
        Me.Controls.Add(Me.picMarinho)
        Me.Controls.Add(Me.lblNeide2)
        Me.Controls.Add(Me.lblNeide)
        Me.Controls.Add(Me.picNeide)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblJoel2)
        Me.Controls.Add(Me.lblJoel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.picJoel)
        Me.Controls.Add(Me.lblDani)
        Me.Controls.Add(Me.picDanielle)
        Me.Controls.Add(Me.lblAllex2)
        Me.Controls.Add(Me.lblAllex)
        Me.Controls.Add(Me.picAllex)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgwCarrega)
        Me.Controls.Add(Me.lblRelatorio)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCipa2021"
        Me.Text = "Eleições Cipa 2021 - Colégio Exemplo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgwCarrega, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAllex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDanielle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJoel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMaristela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMarinho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNeide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVander, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSalete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSheila, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnN1 As Button
    Friend WithEvents btnConfirmar As Button
    Friend WithEvents btnN8 As Button
    Friend WithEvents btnN7 As Button
    Friend WithEvents btnN4 As Button
    Friend WithEvents btnN5 As Button
    Friend WithEvents btnN2 As Button
    Friend WithEvents btnN6 As Button
    Friend WithEvents btnN9 As Button
    Friend WithEvents btnN3 As Button
    Friend WithEvents picAllex As PictureBox
    Friend WithEvents lblAllex As Label
    Friend WithEvents lblDani As Label
    Friend WithEvents picDanielle As PictureBox
    Friend WithEvents lblJoel As Label
    Friend WithEvents picJoel As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents lblMaristela As Label
    Friend WithEvents picMaristela As PictureBox
    Friend WithEvents lblMarinho As Label
    Friend WithEvents picMarinho As PictureBox
    Friend WithEvents lblNeide As Label
    Friend WithEvents picNeide As PictureBox
    Friend WithEvents lblVander As Label
    Friend WithEvents picVander As PictureBox
    Friend WithEvents lblSalete As Label
    Friend WithEvents picSalete As PictureBox
    Friend WithEvents lblSheila As Label
    Friend WithEvents picSheila As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtCodigo As TextBox
    Friend WithEvents txtNome As TextBox
    Friend WithEvents txtVotos As TextBox
    Friend WithEvents dgwCarrega As DataGridView
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents labelV2 As Label
    Friend WithEvents lblSalete2 As Label
    Friend WithEvents lblSheila2 As Label
    Friend WithEvents lblNeide2 As Label
    Friend WithEvents lblMaristela2 As Label
    Friend WithEvents lblJoel2 As Label
    Friend WithEvents lblAllex2 As Label
    Friend WithEvents lblDani2 As Label
    Friend WithEvents lblMarinho2 As Label
    Friend WithEvents txtTotalVoto As TextBox
    Friend WithEvents lblRelatorio As Label
End Class
