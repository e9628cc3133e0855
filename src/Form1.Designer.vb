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
        Me.LValue = New System.Windows.Forms.Label()
        Me.LColor = New System.Windows.Forms.Label()
        Me.L1A = New System.Windows.Forms.Label()
        Me.L2A = New System.Windows.Forms.Label()
        Me.L2K = New System.Windows.Forms.Label()
        Me.L1K = New System.Windows.Forms.Label()
        Me.L2Q = New System.Windows.Forms.Label()
        Me.L1Q = New System.Windows.Forms.Label()
        Me.L2J = New System.Windows.Forms.Label()
        Me.L1J = New System.Windows.Forms.Label()
        Me.L2T = New System.Windows.Forms.Label()
        Me.L1T = New System.Windows.Forms.Label()
        Me.L29 = New System.Windows.Forms.Label()
        Me.L19 = New System.Windows.Forms.Label()
        Me.L28 = New System.Windows.Forms.Label()
        Me.L18 = New System.Windows.Forms.Label()
        Me.L27 = New System.Windows.Forms.Label()
        Me.L17 = New System.Windows.Forms.Label()
        Me.L26 = New System.Windows.Forms.Label()
        Me.L16 = New System.Windows.Forms.Label()
        Me.L25 = New System.Windows.Forms.Label()
        Me.L15 = New System.Windows.Forms.Label()
        Me.L24 = New System.Windows.Forms.Label()
        Me.L14 = New System.Windows.Forms.Label()
        Me.L23 = New System.Windows.Forms.Label()
        Me.L13 = New System.Windows.Forms.Label()
        Me.L22 = New System.Windows.Forms.Label()
        Me.L12 = New System.Windows.Forms.Label()
        Me.Close_picturebox = New System.Windows.Forms.PictureBox()
        Me.Minimize_picturebox = New System.Windows.Forms.PictureBox()
        Me.Move_picturebox = New System.Windows.Forms.PictureBox()
        Me.Sound_picturebox = New System.Windows.Forms.PictureBox()
        Me.Logo_picturebox = New System.Windows.Forms.PictureBox()
        CType(Me.Close_picturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minimize_picturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Move_picturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sound_picturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Logo_picturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LValue
        '
        Me.LValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LValue.ForeColor = System.Drawing.Color.Yellow
        Me.LValue.Location = New System.Drawing.Point(9, 129)
        Me.LValue.Name = "LValue"
        Me.LValue.Size = New System.Drawing.Size(124, 59)
        Me.LValue.TabIndex = 0
        Me.LValue.Text = "0 %"
        Me.LValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LColor
        '
        Me.LColor.BackColor = System.Drawing.Color.Silver
        Me.LColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LColor.Location = New System.Drawing.Point(23, 195)
        Me.LColor.Name = "LColor"
        Me.LColor.Size = New System.Drawing.Size(92, 31)
        Me.LColor.TabIndex = 1
        Me.LColor.Text = "COLOR"
        Me.LColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1A
        '
        Me.L1A.BackColor = System.Drawing.Color.Silver
        Me.L1A.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L1A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L1A.Location = New System.Drawing.Point(23, 239)
        Me.L1A.Name = "L1A"
        Me.L1A.Size = New System.Drawing.Size(31, 31)
        Me.L1A.TabIndex = 2
        Me.L1A.Text = "A"
        Me.L1A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2A
        '
        Me.L2A.BackColor = System.Drawing.Color.Silver
        Me.L2A.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L2A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L2A.Location = New System.Drawing.Point(84, 239)
        Me.L2A.Name = "L2A"
        Me.L2A.Size = New System.Drawing.Size(31, 31)
        Me.L2A.TabIndex = 3
        Me.L2A.Text = "A"
        Me.L2A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2K
        '
        Me.L2K.BackColor = System.Drawing.Color.Silver
        Me.L2K.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L2K.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L2K.Location = New System.Drawing.Point(84, 279)
        Me.L2K.Name = "L2K"
        Me.L2K.Size = New System.Drawing.Size(31, 31)
        Me.L2K.TabIndex = 5
        Me.L2K.Text = "K"
        Me.L2K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1K
        '
        Me.L1K.BackColor = System.Drawing.Color.Silver
        Me.L1K.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L1K.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L1K.Location = New System.Drawing.Point(23, 279)
        Me.L1K.Name = "L1K"
        Me.L1K.Size = New System.Drawing.Size(31, 31)
        Me.L1K.TabIndex = 4
        Me.L1K.Text = "K"
        Me.L1K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2Q
        '
        Me.L2Q.BackColor = System.Drawing.Color.Silver
        Me.L2Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L2Q.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L2Q.Location = New System.Drawing.Point(84, 319)
        Me.L2Q.Name = "L2Q"
        Me.L2Q.Size = New System.Drawing.Size(31, 31)
        Me.L2Q.TabIndex = 7
        Me.L2Q.Text = "Q"
        Me.L2Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1Q
        '
        Me.L1Q.BackColor = System.Drawing.Color.Silver
        Me.L1Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L1Q.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L1Q.Location = New System.Drawing.Point(23, 319)
        Me.L1Q.Name = "L1Q"
        Me.L1Q.Size = New System.Drawing.Size(31, 31)
        Me.L1Q.TabIndex = 6
        Me.L1Q.Text = "Q"
        Me.L1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2J
        '
        Me.L2J.BackColor = System.Drawing.Color.Silver
        Me.L2J.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L2J.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L2J.Location = New System.Drawing.Point(84, 359)
        Me.L2J.Name = "L2J"
        Me.L2J.Size = New System.Drawing.Size(31, 31)
        Me.L2J.TabIndex = 9
        Me.L2J.Text = "J"
        Me.L2J.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1J
        '
        Me.L1J.BackColor = System.Drawing.Color.Silver
        Me.L1J.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L1J.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L1J.Location = New System.Drawing.Point(23, 359)
        Me.L1J.Name = "L1J"
        Me.L1J.Size = New System.Drawing.Size(31, 31)
        Me.L1J.TabIndex = 8
        Me.L1J.Text = "J"
        Me.L1J.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2T
        '
        Me.L2T.BackColor = System.Drawing.Color.Silver
        Me.L2T.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L2T.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L2T.Location = New System.Drawing.Point(84, 399)
        Me.L2T.Name = "L2T"
        Me.L2T.Size = New System.Drawing.Size(31, 31)
        Me.L2T.TabIndex = 11
        Me.L2T.Text = "T"
        Me.L2T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1T
        '
        Me.L1T.BackColor = System.Drawing.Color.Silver
        Me.L1T.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L1T.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L1T.Location = New System.Drawing.Point(23, 399)
        Me.L1T.Name = "L1T"
        Me.L1T.Size = New System.Drawing.Size(31, 31)
        Me.L1T.TabIndex = 10
        Me.L1T.Text = "T"
        Me.L1T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L29
        '
        Me.L29.BackColor = System.Drawing.Color.Silver
        Me.L29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L29.Location = New System.Drawing.Point(84, 439)
        Me.L29.Name = "L29"
        Me.L29.Size = New System.Drawing.Size(31, 31)
        Me.L29.TabIndex = 13
        Me.L29.Text = "9"
        Me.L29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L19
        '
        Me.L19.BackColor = System.Drawing.Color.Silver
        Me.L19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L19.Location = New System.Drawing.Point(23, 439)
        Me.L19.Name = "L19"
        Me.L19.Size = New System.Drawing.Size(31, 31)
        Me.L19.TabIndex = 12
        Me.L19.Text = "9"
        Me.L19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L28
        '
        Me.L28.BackColor = System.Drawing.Color.Silver
        Me.L28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L28.Location = New System.Drawing.Point(84, 479)
        Me.L28.Name = "L28"
        Me.L28.Size = New System.Drawing.Size(31, 31)
        Me.L28.TabIndex = 15
        Me.L28.Text = "8"
        Me.L28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L18
        '
        Me.L18.BackColor = System.Drawing.Color.Silver
        Me.L18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L18.Location = New System.Drawing.Point(23, 479)
        Me.L18.Name = "L18"
        Me.L18.Size = New System.Drawing.Size(31, 31)
        Me.L18.TabIndex = 14
        Me.L18.Text = "8"
        Me.L18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L27
        '
        Me.L27.BackColor = System.Drawing.Color.Silver
        Me.L27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L27.Location = New System.Drawing.Point(84, 519)
        Me.L27.Name = "L27"
        Me.L27.Size = New System.Drawing.Size(31, 31)
        Me.L27.TabIndex = 17
        Me.L27.Text = "7"
        Me.L27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L17
        '
        Me.L17.BackColor = System.Drawing.Color.Silver
        Me.L17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L17.Location = New System.Drawing.Point(23, 519)
        Me.L17.Name = "L17"
        Me.L17.Size = New System.Drawing.Size(31, 31)
        Me.L17.TabIndex = 16
        Me.L17.Text = "7"
        Me.L17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L26
        '
        Me.L26.BackColor = System.Drawing.Color.Silver
        Me.L26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L26.Location = New System.Drawing.Point(84, 559)
        Me.L26.Name = "L26"
        Me.L26.Size = New System.Drawing.Size(31, 31)
        Me.L26.TabIndex = 19
        Me.L26.Text = "6"
        Me.L26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L16
        '
        Me.L16.BackColor = System.Drawing.Color.Silver
        Me.L16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L16.Location = New System.Drawing.Point(23, 559)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(31, 31)
        Me.L16.TabIndex = 18
        Me.L16.Text = "6"
        Me.L16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L25
        '
        Me.L25.BackColor = System.Drawing.Color.Silver
        Me.L25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L25.Location = New System.Drawing.Point(84, 599)
        Me.L25.Name = "L25"
        Me.L25.Size = New System.Drawing.Size(31, 31)
        Me.L25.TabIndex = 21
        Me.L25.Text = "5"
        Me.L25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L15
        '
        Me.L15.BackColor = System.Drawing.Color.Silver
        Me.L15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L15.Location = New System.Drawing.Point(23, 599)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(31, 31)
        Me.L15.TabIndex = 20
        Me.L15.Text = "5"
        Me.L15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L24
        '
        Me.L24.BackColor = System.Drawing.Color.Silver
        Me.L24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L24.Location = New System.Drawing.Point(84, 639)
        Me.L24.Name = "L24"
        Me.L24.Size = New System.Drawing.Size(31, 31)
        Me.L24.TabIndex = 23
        Me.L24.Text = "4"
        Me.L24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L14
        '
        Me.L14.BackColor = System.Drawing.Color.Silver
        Me.L14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L14.Location = New System.Drawing.Point(23, 639)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(31, 31)
        Me.L14.TabIndex = 22
        Me.L14.Text = "4"
        Me.L14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L23
        '
        Me.L23.BackColor = System.Drawing.Color.Silver
        Me.L23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L23.Location = New System.Drawing.Point(84, 679)
        Me.L23.Name = "L23"
        Me.L23.Size = New System.Drawing.Size(31, 31)
        Me.L23.TabIndex = 25
        Me.L23.Text = "3"
        Me.L23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L13
        '
        Me.L13.BackColor = System.Drawing.Color.Silver
        Me.L13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L13.Location = New System.Drawing.Point(23, 679)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(31, 31)
        Me.L13.TabIndex = 24
        Me.L13.Text = "3"
        Me.L13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L22
        '
        Me.L22.BackColor = System.Drawing.Color.Silver
        Me.L22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L22.Location = New System.Drawing.Point(84, 719)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(31, 31)
        Me.L22.TabIndex = 27
        Me.L22.Text = "2"
        Me.L22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L12
        '
        Me.L12.BackColor = System.Drawing.Color.Silver
        Me.L12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.L12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.L12.Location = New System.Drawing.Point(23, 719)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(31, 31)
        Me.L12.TabIndex = 26
        Me.L12.Text = "2"
        Me.L12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Close_picturebox
        '
        Me.Close_picturebox.Image = CType(resources.GetObject("Close_picturebox.Image"), System.Drawing.Image)
        Me.Close_picturebox.Location = New System.Drawing.Point(109, 5)
        Me.Close_picturebox.Name = "Close_picturebox"
        Me.Close_picturebox.Size = New System.Drawing.Size(24, 24)
        Me.Close_picturebox.TabIndex = 28
        Me.Close_picturebox.TabStop = False
        '
        'Minimize_picturebox
        '
        Me.Minimize_picturebox.Image = CType(resources.GetObject("Minimize_picturebox.Image"), System.Drawing.Image)
        Me.Minimize_picturebox.Location = New System.Drawing.Point(109, 33)
        Me.Minimize_picturebox.Name = "Minimize_picturebox"
        Me.Minimize_picturebox.Size = New System.Drawing.Size(24, 24)
        Me.Minimize_picturebox.TabIndex = 29
        Me.Minimize_picturebox.TabStop = False
        '
        'Move_picturebox
        '
        Me.Move_picturebox.Image = CType(resources.GetObject("Move_picturebox.Image"), System.Drawing.Image)
        Me.Move_picturebox.Location = New System.Drawing.Point(109, 61)
        Me.Move_picturebox.Name = "Move_picturebox"
        Me.Move_picturebox.Size = New System.Drawing.Size(24, 24)
        Me.Move_picturebox.TabIndex = 30
        Me.Move_picturebox.TabStop = False
        '
        'Sound_picturebox
        '
        Me.Sound_picturebox.Image = CType(resources.GetObject("Sound_picturebox.Image"), System.Drawing.Image)
        Me.Sound_picturebox.Location = New System.Drawing.Point(109, 89)
        Me.Sound_picturebox.Name = "Sound_picturebox"
        Me.Sound_picturebox.Size = New System.Drawing.Size(24, 24)
        Me.Sound_picturebox.TabIndex = 31
        Me.Sound_picturebox.TabStop = False
        '
        'Logo_picturebox
        '
        Me.Logo_picturebox.Image = CType(resources.GetObject("Logo_picturebox.Image"), System.Drawing.Image)
        Me.Logo_picturebox.Location = New System.Drawing.Point(9, 9)
        Me.Logo_picturebox.Name = "Logo_picturebox"
        Me.Logo_picturebox.Size = New System.Drawing.Size(80, 102)
        Me.Logo_picturebox.TabIndex = 32
        Me.Logo_picturebox.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(138, 769)
        Me.Controls.Add(Me.Logo_picturebox)
        Me.Controls.Add(Me.Sound_picturebox)
        Me.Controls.Add(Me.Move_picturebox)
        Me.Controls.Add(Me.Minimize_picturebox)
        Me.Controls.Add(Me.Close_picturebox)
        Me.Controls.Add(Me.L22)
        Me.Controls.Add(Me.L12)
        Me.Controls.Add(Me.L23)
        Me.Controls.Add(Me.L13)
        Me.Controls.Add(Me.L24)
        Me.Controls.Add(Me.L14)
        Me.Controls.Add(Me.L25)
        Me.Controls.Add(Me.L15)
        Me.Controls.Add(Me.L26)
        Me.Controls.Add(Me.L16)
        Me.Controls.Add(Me.L27)
        Me.Controls.Add(Me.L17)
        Me.Controls.Add(Me.L28)
        Me.Controls.Add(Me.L18)
        Me.Controls.Add(Me.L29)
        Me.Controls.Add(Me.L19)
        Me.Controls.Add(Me.L2T)
        Me.Controls.Add(Me.L1T)
        Me.Controls.Add(Me.L2J)
        Me.Controls.Add(Me.L1J)
        Me.Controls.Add(Me.L2Q)
        Me.Controls.Add(Me.L1Q)
        Me.Controls.Add(Me.L2K)
        Me.Controls.Add(Me.L1K)
        Me.Controls.Add(Me.L2A)
        Me.Controls.Add(Me.L1A)
        Me.Controls.Add(Me.LColor)
        Me.Controls.Add(Me.LValue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poker Heads-up Calculator"
        CType(Me.Close_picturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minimize_picturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Move_picturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sound_picturebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Logo_picturebox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LValue As Label
    Friend WithEvents LColor As Label
    Friend WithEvents L1A As Label
    Friend WithEvents L2A As Label
    Friend WithEvents L2K As Label
    Friend WithEvents L1K As Label
    Friend WithEvents L2Q As Label
    Friend WithEvents L1Q As Label
    Friend WithEvents L2J As Label
    Friend WithEvents L1J As Label
    Friend WithEvents L2T As Label
    Friend WithEvents L1T As Label
    Friend WithEvents L29 As Label
    Friend WithEvents L19 As Label
    Friend WithEvents L28 As Label
    Friend WithEvents L18 As Label
    Friend WithEvents L27 As Label
    Friend WithEvents L17 As Label
    Friend WithEvents L26 As Label
    Friend WithEvents L16 As Label
    Friend WithEvents L25 As Label
    Friend WithEvents L15 As Label
    Friend WithEvents L24 As Label
    Friend WithEvents L14 As Label
    Friend WithEvents L23 As Label
    Friend WithEvents L13 As Label
    Friend WithEvents L22 As Label
    Friend WithEvents L12 As Label
    Friend WithEvents Close_picturebox As PictureBox
    Friend WithEvents Minimize_picturebox As PictureBox
    Friend WithEvents Move_picturebox As PictureBox
    Friend WithEvents Sound_picturebox As PictureBox
    Friend WithEvents Logo_picturebox As PictureBox
End Class
