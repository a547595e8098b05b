Imports System.Drawing.Drawing2D
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents CustomLabel23 As CustomLabel
    Friend WithEvents CustomLabel16 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel17 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel18 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel19 As My_Calculator.CustomLabel
    Friend WithEvents lDisplay As System.Windows.Forms.Label
    Friend WithEvents CustomLabel20 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel25 As My_Calculator.CustomLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CustomLabel21 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel22 As My_Calculator.CustomLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CustomLabel24 As My_Calculator.CustomLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CustomLabel1 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel2 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel32 As CustomLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CustomLabel3 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel4 As My_Calculator.CustomLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents CustomLabel26 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel27 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel5 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel28 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel31 As CustomLabel
    Friend WithEvents CustomLabel29 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel6 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel15 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel7 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel14 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel30 As CustomLabel
    Friend WithEvents CustomPanel1 As CustomPanel
    Friend WithEvents CustomLabel8 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel13 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel12 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel9 As My_Calculator.CustomLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents CustomLabel10 As My_Calculator.CustomLabel
    Friend WithEvents CustomLabel11 As My_Calculator.CustomLabel

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.lDisplay = New System.Windows.Forms.Label
        Me.CustomLabel30 = New My_Calculator.CustomLabel
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CustomLabel1 = New My_Calculator.CustomLabel
        Me.CustomLabel2 = New My_Calculator.CustomLabel
        Me.CustomLabel3 = New My_Calculator.CustomLabel
        Me.CustomLabel4 = New My_Calculator.CustomLabel
        Me.CustomLabel5 = New My_Calculator.CustomLabel
        Me.CustomLabel6 = New My_Calculator.CustomLabel
        Me.CustomLabel7 = New My_Calculator.CustomLabel
        Me.CustomLabel8 = New My_Calculator.CustomLabel
        Me.CustomLabel9 = New My_Calculator.CustomLabel
        Me.CustomLabel10 = New My_Calculator.CustomLabel
        Me.CustomLabel11 = New My_Calculator.CustomLabel
        Me.CustomLabel12 = New My_Calculator.CustomLabel
        Me.CustomLabel13 = New My_Calculator.CustomLabel
        Me.CustomLabel14 = New My_Calculator.CustomLabel
        Me.CustomLabel15 = New My_Calculator.CustomLabel
        Me.CustomLabel16 = New My_Calculator.CustomLabel
        Me.CustomLabel17 = New My_Calculator.CustomLabel
        Me.CustomLabel18 = New My_Calculator.CustomLabel
        Me.CustomLabel19 = New My_Calculator.CustomLabel
        Me.CustomLabel20 = New My_Calculator.CustomLabel
        Me.CustomLabel21 = New My_Calculator.CustomLabel
        Me.CustomLabel22 = New My_Calculator.CustomLabel
        Me.CustomLabel23 = New My_Calculator.CustomLabel
        Me.CustomLabel24 = New My_Calculator.CustomLabel
        Me.CustomLabel25 = New My_Calculator.CustomLabel
        Me.CustomLabel26 = New My_Calculator.CustomLabel
        Me.CustomLabel27 = New My_Calculator.CustomLabel
        Me.CustomLabel28 = New My_Calculator.CustomLabel
        Me.CustomLabel29 = New My_Calculator.CustomLabel
        Me.CustomPanel1 = New My_Calculator.CustomPanel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.CustomLabel32 = New My_Calculator.CustomLabel
        Me.CustomLabel31 = New My_Calculator.CustomLabel
        Me.CustomPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lDisplay
        '
        Me.lDisplay.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.lDisplay.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.lDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.75!, System.Drawing.FontStyle.Bold)
        Me.lDisplay.ForeColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.lDisplay.Location = New System.Drawing.Point(50, 118)
        Me.lDisplay.Name = "lDisplay"
        Me.lDisplay.Size = New System.Drawing.Size(297, 32)
        Me.lDisplay.TabIndex = 27
        Me.lDisplay.Text = "0"
        Me.lDisplay.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CustomLabel30
        '
        Me.CustomLabel30.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel30.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel30.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel30.Curvature = 10
        Me.CustomLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel30.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel30.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomLabel30.ImageIndex = 1
        Me.CustomLabel30.ImageList = Me.ImageList1
        Me.CustomLabel30.Location = New System.Drawing.Point(50, 118)
        Me.CustomLabel30.Name = "CustomLabel30"
        Me.CustomLabel30.Size = New System.Drawing.Size(120, 24)
        Me.CustomLabel30.TabIndex = 66
        Me.CustomLabel30.Text = "Calendar"
        Me.CustomLabel30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomLabel30.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(0, 84, 190)
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(272, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 23)
        Me.Label2.TabIndex = 35
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(183, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 32)
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'CustomLabel1
        '
        Me.CustomLabel1.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel1.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel1.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel1.Curvature = 10
        Me.CustomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel1.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel1.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel1.Location = New System.Drawing.Point(64, 408)
        Me.CustomLabel1.Name = "CustomLabel1"
        Me.CustomLabel1.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel1.TabIndex = 37
        Me.CustomLabel1.Text = "0"
        Me.CustomLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel2
        '
        Me.CustomLabel2.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel2.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel2.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel2.Curvature = 10
        Me.CustomLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel2.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel2.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel2.Location = New System.Drawing.Point(64, 360)
        Me.CustomLabel2.Name = "CustomLabel2"
        Me.CustomLabel2.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel2.TabIndex = 38
        Me.CustomLabel2.Text = "1"
        Me.CustomLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel3
        '
        Me.CustomLabel3.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel3.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel3.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel3.Curvature = 10
        Me.CustomLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel3.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel3.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel3.Location = New System.Drawing.Point(120, 360)
        Me.CustomLabel3.Name = "CustomLabel3"
        Me.CustomLabel3.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel3.TabIndex = 39
        Me.CustomLabel3.Text = "2"
        Me.CustomLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel4
        '
        Me.CustomLabel4.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel4.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel4.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel4.Curvature = 10
        Me.CustomLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel4.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel4.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel4.Location = New System.Drawing.Point(176, 360)
        Me.CustomLabel4.Name = "CustomLabel4"
        Me.CustomLabel4.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel4.TabIndex = 40
        Me.CustomLabel4.Text = "3"
        Me.CustomLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel5
        '
        Me.CustomLabel5.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel5.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel5.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel5.Curvature = 10
        Me.CustomLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel5.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel5.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel5.Location = New System.Drawing.Point(64, 312)
        Me.CustomLabel5.Name = "CustomLabel5"
        Me.CustomLabel5.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel5.TabIndex = 41
        Me.CustomLabel5.Text = "4"
        Me.CustomLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel6
        '
        Me.CustomLabel6.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel6.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel6.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel6.Curvature = 10
        Me.CustomLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel6.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel6.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel6.Location = New System.Drawing.Point(120, 312)
        Me.CustomLabel6.Name = "CustomLabel6"
        Me.CustomLabel6.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel6.TabIndex = 42
        Me.CustomLabel6.Text = "5"
        Me.CustomLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel7
        '
        Me.CustomLabel7.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel7.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel7.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel7.Curvature = 10
        Me.CustomLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel7.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel7.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel7.Location = New System.Drawing.Point(176, 312)
        Me.CustomLabel7.Name = "CustomLabel7"
        Me.CustomLabel7.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel7.TabIndex = 43
        Me.CustomLabel7.Text = "6"
        Me.CustomLabel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel8
        '
        Me.CustomLabel8.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel8.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel8.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel8.Curvature = 10
        Me.CustomLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel8.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel8.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel8.Location = New System.Drawing.Point(64, 264)
        Me.CustomLabel8.Name = "CustomLabel8"
        Me.CustomLabel8.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel8.TabIndex = 44
        Me.CustomLabel8.Text = "7"
        Me.CustomLabel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel9
        '
        Me.CustomLabel9.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel9.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel9.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel9.Curvature = 10
        Me.CustomLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel9.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel9.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel9.Location = New System.Drawing.Point(120, 264)
        Me.CustomLabel9.Name = "CustomLabel9"
        Me.CustomLabel9.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel9.TabIndex = 45
        Me.CustomLabel9.Text = "8"
        Me.CustomLabel9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel10
        '
        Me.CustomLabel10.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel10.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel10.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel10.Curvature = 10
        Me.CustomLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel10.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel10.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel10.Location = New System.Drawing.Point(176, 264)
        Me.CustomLabel10.Name = "CustomLabel10"
        Me.CustomLabel10.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel10.TabIndex = 46
        Me.CustomLabel10.Text = "9"
        Me.CustomLabel10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel11
        '
        Me.CustomLabel11.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel11.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel11.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel11.Curvature = 10
        Me.CustomLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel11.ForeColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel11.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel11.Location = New System.Drawing.Point(120, 408)
        Me.CustomLabel11.Name = "CustomLabel11"
        Me.CustomLabel11.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel11.TabIndex = 47
        Me.CustomLabel11.Text = "+/-"
        Me.CustomLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel12
        '
        Me.CustomLabel12.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel12.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel12.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel12.Curvature = 10
        Me.CustomLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel12.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel12.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel12.Location = New System.Drawing.Point(176, 408)
        Me.CustomLabel12.Name = "CustomLabel12"
        Me.CustomLabel12.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel12.TabIndex = 48
        Me.CustomLabel12.Text = "."
        Me.CustomLabel12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel13
        '
        Me.CustomLabel13.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel13.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel13.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel13.Curvature = 10
        Me.CustomLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel13.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel13.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel13.Location = New System.Drawing.Point(232, 408)
        Me.CustomLabel13.Name = "CustomLabel13"
        Me.CustomLabel13.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel13.TabIndex = 49
        Me.CustomLabel13.Text = "+"
        Me.CustomLabel13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel14
        '
        Me.CustomLabel14.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel14.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel14.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel14.Curvature = 10
        Me.CustomLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel14.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel14.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel14.Location = New System.Drawing.Point(232, 360)
        Me.CustomLabel14.Name = "CustomLabel14"
        Me.CustomLabel14.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel14.TabIndex = 50
        Me.CustomLabel14.Text = "-"
        Me.CustomLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel15
        '
        Me.CustomLabel15.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel15.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel15.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel15.Curvature = 10
        Me.CustomLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel15.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel15.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel15.Location = New System.Drawing.Point(232, 312)
        Me.CustomLabel15.Name = "CustomLabel15"
        Me.CustomLabel15.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel15.TabIndex = 51
        Me.CustomLabel15.Text = "x"
        Me.CustomLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel16
        '
        Me.CustomLabel16.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel16.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel16.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel16.Curvature = 10
        Me.CustomLabel16.Font = New System.Drawing.Font("Symbol", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.CustomLabel16.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel16.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel16.Location = New System.Drawing.Point(232, 264)
        Me.CustomLabel16.Name = "CustomLabel16"
        Me.CustomLabel16.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel16.TabIndex = 52
        Me.CustomLabel16.Text = "¸"
        Me.CustomLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel17
        '
        Me.CustomLabel17.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel17.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel17.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel17.Curvature = 10
        Me.CustomLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel17.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel17.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel17.Location = New System.Drawing.Point(288, 408)
        Me.CustomLabel17.Name = "CustomLabel17"
        Me.CustomLabel17.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel17.TabIndex = 53
        Me.CustomLabel17.Text = "="
        Me.CustomLabel17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel18
        '
        Me.CustomLabel18.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel18.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel18.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel18.Curvature = 10
        Me.CustomLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel18.ForeColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel18.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel18.Location = New System.Drawing.Point(288, 360)
        Me.CustomLabel18.Name = "CustomLabel18"
        Me.CustomLabel18.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel18.TabIndex = 54
        Me.CustomLabel18.Text = "1/X"
        Me.CustomLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel19
        '
        Me.CustomLabel19.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel19.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel19.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel19.Curvature = 10
        Me.CustomLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel19.ForeColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel19.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel19.Location = New System.Drawing.Point(288, 312)
        Me.CustomLabel19.Name = "CustomLabel19"
        Me.CustomLabel19.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel19.TabIndex = 55
        Me.CustomLabel19.Text = "%"
        Me.CustomLabel19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel20
        '
        Me.CustomLabel20.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel20.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel20.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel20.Curvature = 10
        Me.CustomLabel20.Font = New System.Drawing.Font("Symbol", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.CustomLabel20.ForeColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel20.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel20.Location = New System.Drawing.Point(288, 264)
        Me.CustomLabel20.Name = "CustomLabel20"
        Me.CustomLabel20.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel20.TabIndex = 56
        Me.CustomLabel20.Text = "Ö"
        Me.CustomLabel20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CustomLabel21
        '
        Me.CustomLabel21.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel21.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel21.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel21.Curvature = 10
        Me.CustomLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel21.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel21.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel21.Location = New System.Drawing.Point(120, 216)
        Me.CustomLabel21.Name = "CustomLabel21"
        Me.CustomLabel21.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel21.TabIndex = 57
        Me.CustomLabel21.Text = "mC"
        Me.CustomLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel22
        '
        Me.CustomLabel22.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel22.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel22.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel22.Curvature = 10
        Me.CustomLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel22.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel22.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel22.Location = New System.Drawing.Point(176, 216)
        Me.CustomLabel22.Name = "CustomLabel22"
        Me.CustomLabel22.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel22.TabIndex = 58
        Me.CustomLabel22.Text = "mR"
        Me.CustomLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel23
        '
        Me.CustomLabel23.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel23.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel23.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel23.Curvature = 10
        Me.CustomLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel23.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel23.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel23.Location = New System.Drawing.Point(232, 216)
        Me.CustomLabel23.Name = "CustomLabel23"
        Me.CustomLabel23.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel23.TabIndex = 59
        Me.CustomLabel23.Text = "mS"
        Me.CustomLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel24
        '
        Me.CustomLabel24.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel24.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel24.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel24.Curvature = 10
        Me.CustomLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel24.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel24.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel24.Location = New System.Drawing.Point(288, 216)
        Me.CustomLabel24.Name = "CustomLabel24"
        Me.CustomLabel24.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel24.TabIndex = 60
        Me.CustomLabel24.Text = "m+"
        Me.CustomLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel25
        '
        Me.CustomLabel25.BackColor = System.Drawing.Color.Olive
        Me.CustomLabel25.BackColor2 = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.CustomLabel25.BorderColor = System.Drawing.Color.Red
        Me.CustomLabel25.Curvature = 10
        Me.CustomLabel25.Enabled = False
        Me.CustomLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel25.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel25.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel25.Location = New System.Drawing.Point(64, 216)
        Me.CustomLabel25.Name = "CustomLabel25"
        Me.CustomLabel25.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel25.TabIndex = 61
        Me.CustomLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel26
        '
        Me.CustomLabel26.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel26.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel26.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel26.Curvature = 10
        Me.CustomLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel26.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel26.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel26.Location = New System.Drawing.Point(120, 160)
        Me.CustomLabel26.Name = "CustomLabel26"
        Me.CustomLabel26.Size = New System.Drawing.Size(104, 40)
        Me.CustomLabel26.TabIndex = 62
        Me.CustomLabel26.Text = "CE"
        Me.CustomLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel27
        '
        Me.CustomLabel27.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel27.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel27.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel27.Curvature = 10
        Me.CustomLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel27.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CustomLabel27.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel27.Location = New System.Drawing.Point(232, 160)
        Me.CustomLabel27.Name = "CustomLabel27"
        Me.CustomLabel27.Size = New System.Drawing.Size(104, 40)
        Me.CustomLabel27.TabIndex = 63
        Me.CustomLabel27.Text = "C"
        Me.CustomLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel28
        '
        Me.CustomLabel28.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel28.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel28.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel28.Curvature = 10
        Me.CustomLabel28.Font = New System.Drawing.Font("Symbol", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.CustomLabel28.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel28.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel28.Location = New System.Drawing.Point(64, 160)
        Me.CustomLabel28.Name = "CustomLabel28"
        Me.CustomLabel28.Size = New System.Drawing.Size(46, 40)
        Me.CustomLabel28.TabIndex = 64
        Me.CustomLabel28.Text = "¬"
        Me.CustomLabel28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CustomLabel29
        '
        Me.CustomLabel29.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.CustomLabel29.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.CustomLabel29.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel29.Curvature = 10
        Me.CustomLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomLabel29.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel29.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel29.Location = New System.Drawing.Point(320, 88)
        Me.CustomLabel29.Name = "CustomLabel29"
        Me.CustomLabel29.Size = New System.Drawing.Size(19, 19)
        Me.CustomLabel29.TabIndex = 65
        Me.CustomLabel29.Text = "x"
        Me.CustomLabel29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CustomPanel1
        '
        Me.CustomPanel1.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomPanel1.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel1.Controls.Add(Me.LinkLabel2)
        Me.CustomPanel1.Controls.Add(Me.MonthCalendar1)
        Me.CustomPanel1.Controls.Add(Me.LinkLabel1)
        Me.CustomPanel1.Curvature = 1
        Me.CustomPanel1.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomPanel1.Location = New System.Drawing.Point(48, 118)
        Me.CustomPanel1.Name = "CustomPanel1"
        Me.CustomPanel1.Size = New System.Drawing.Size(300, 334)
        Me.CustomPanel1.TabIndex = 0
        Me.CustomPanel1.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Green
        Me.LinkLabel2.CausesValidation = False
        Me.LinkLabel2.DisabledLinkColor = System.Drawing.Color.Green
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel2.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.LinkLabel2.LinkVisited = True
        Me.LinkLabel2.Location = New System.Drawing.Point(28, 40)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(240, 220)
        Me.LinkLabel2.TabIndex = 2
        Me.LinkLabel2.Text = "Jane Doe"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabel2.UseMnemonic = False
        Me.LinkLabel2.Visible = False
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.FromArgb(64, 64, 64)
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.MonthCalendar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.MonthCalendar1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.MonthCalendar1.Location = New System.Drawing.Point(1, 2)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        Me.MonthCalendar1.TabStop = False
        Me.MonthCalendar1.TrailingForeColor = System.Drawing.Color.FromArgb(128, 128, 255)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(32, 288)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(232, 23)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "examplesoft"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CustomLabel32
        '
        Me.CustomLabel32.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel32.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel32.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel32.Curvature = 10
        Me.CustomLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel32.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel32.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomLabel32.ImageIndex = 1
        Me.CustomLabel32.ImageList = Me.ImageList1
        Me.CustomLabel32.Location = New System.Drawing.Point(248, 458)
        Me.CustomLabel32.Name = "CustomLabel32"
        Me.CustomLabel32.Size = New System.Drawing.Size(96, 20)
        Me.CustomLabel32.TabIndex = 67
        Me.CustomLabel32.Text = "Enlarge"
        Me.CustomLabel32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CustomLabel32.Visible = False
        '
        'CustomLabel31
        '
        Me.CustomLabel31.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.CustomLabel31.BackColor2 = System.Drawing.Color.FromArgb(0, 0, 160)
        Me.CustomLabel31.BorderColor = System.Drawing.Color.FromArgb(0, 0, 64)
        Me.CustomLabel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLabel31.Curvature = 10
        Me.CustomLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold)
        Me.CustomLabel31.ForeColor = System.Drawing.Color.Navy
        Me.CustomLabel31.GradientMode = LinearGradientMode.ForwardDiagonal
        Me.CustomLabel31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomLabel31.ImageIndex = 0
        Me.CustomLabel31.ImageList = Me.ImageList1
        Me.CustomLabel31.Location = New System.Drawing.Point(50, 142)
        Me.CustomLabel31.Name = "CustomLabel31"
        Me.CustomLabel31.Size = New System.Drawing.Size(120, 24)
        Me.CustomLabel31.TabIndex = 67
        Me.CustomLabel31.Text = "About"
        Me.CustomLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CustomLabel31.Visible = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.ClientSize = New System.Drawing.Size(392, 640)
        Me.ControlBox = False
        Me.Controls.Add(Me.CustomLabel31)
        Me.Controls.Add(Me.CustomLabel30)
        Me.Controls.Add(Me.CustomPanel1)
        Me.Controls.Add(Me.CustomLabel29)
        Me.Controls.Add(Me.CustomLabel28)
        Me.Controls.Add(Me.CustomLabel27)
        Me.Controls.Add(Me.CustomLabel26)
        Me.Controls.Add(Me.CustomLabel25)
        Me.Controls.Add(Me.CustomLabel24)
        Me.Controls.Add(Me.CustomLabel23)
        Me.Controls.Add(Me.CustomLabel22)
        Me.Controls.Add(Me.CustomLabel21)
        Me.Controls.Add(Me.CustomLabel20)
        Me.Controls.Add(Me.CustomLabel19)
        Me.Controls.Add(Me.CustomLabel18)
        Me.Controls.Add(Me.CustomLabel17)
        Me.Controls.Add(Me.CustomLabel16)
        Me.Controls.Add(Me.CustomLabel15)
        Me.Controls.Add(Me.CustomLabel14)
        Me.Controls.Add(Me.CustomLabel13)
        Me.Controls.Add(Me.CustomLabel12)
        Me.Controls.Add(Me.CustomLabel11)
        Me.Controls.Add(Me.CustomLabel10)
        Me.Controls.Add(Me.CustomLabel9)
        Me.Controls.Add(Me.CustomLabel8)
        Me.Controls.Add(Me.CustomLabel7)
        Me.Controls.Add(Me.CustomLabel6)
        Me.Controls.Add(Me.CustomLabel5)
        Me.Controls.Add(Me.CustomLabel4)
        Me.Controls.Add(Me.CustomLabel3)
        Me.Controls.Add(Me.CustomLabel2)
        Me.Controls.Add(Me.CustomLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lDisplay)
        Me.Controls.Add(Me.CustomLabel32)
        Me.ForeColor = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculator"
        Me.CustomPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
