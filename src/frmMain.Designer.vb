<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lbl_Title = New System.Windows.Forms.Label()
        Me.pic_Peldevan = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_DayName = New System.Windows.Forms.TextBox()
        Me.lbl_DayName = New System.Windows.Forms.Label()
        Me.txt_StarDate = New System.Windows.Forms.TextBox()
        Me.txt_DayofYear = New System.Windows.Forms.TextBox()
        Me.txt_JulianNumber = New System.Windows.Forms.TextBox()
        Me.lbl_StarDate = New System.Windows.Forms.Label()
        Me.lbl_DayofYear = New System.Windows.Forms.Label()
        Me.lbl_Julian = New System.Windows.Forms.Label()
        Me.DTPicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl_Date = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_JMinutes = New System.Windows.Forms.TextBox()
        Me.lbl_Minutes = New System.Windows.Forms.Label()
        Me.btn_TimeNow = New System.Windows.Forms.Button()
        Me.txt_Time = New System.Windows.Forms.TextBox()
        Me.txt_JSeconds = New System.Windows.Forms.TextBox()
        Me.lbl_JTime = New System.Windows.Forms.Label()
        Me.lbl_Time = New System.Windows.Forms.Label()
        CType(Me.pic_Peldevan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_Title
        '
        Me.lbl_Title.AutoSize = True
        Me.lbl_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Title.Location = New System.Drawing.Point(49, 15)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(300, 34)
        Me.lbl_Title.TabIndex = 1
        Me.lbl_Title.Text = "Star Date Convertor 2021"
        Me.lbl_Title.UseCompatibleTextRendering = True
        '
        'pic_Peldevan
        '
        Me.pic_Peldevan.Image = CType(resources.GetObject("pic_Peldevan.Image"), System.Drawing.Image)
        Me.pic_Peldevan.Location = New System.Drawing.Point(12, 12)
        Me.pic_Peldevan.Name = "pic_Peldevan"
        Me.pic_Peldevan.Size = New System.Drawing.Size(32, 32)
        Me.pic_Peldevan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic_Peldevan.TabIndex = 2
        Me.pic_Peldevan.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.txt_DayName)
        Me.GroupBox1.Controls.Add(Me.lbl_DayName)
        Me.GroupBox1.Controls.Add(Me.txt_StarDate)
        Me.GroupBox1.Controls.Add(Me.txt_DayofYear)
        Me.GroupBox1.Controls.Add(Me.txt_JulianNumber)
        Me.GroupBox1.Controls.Add(Me.lbl_StarDate)
        Me.GroupBox1.Controls.Add(Me.lbl_DayofYear)
        Me.GroupBox1.Controls.Add(Me.lbl_Julian)
        Me.GroupBox1.Controls.Add(Me.DTPicker1)
        Me.GroupBox1.Controls.Add(Me.lbl_Date)
        Me.GroupBox1.Location = New System.Drawing.Point(54, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(660, 154)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Date Conversion"
        '
        'txt_DayName
        '
        Me.txt_DayName.Location = New System.Drawing.Point(496, 115)
        Me.txt_DayName.Name = "txt_DayName"
        Me.txt_DayName.ReadOnly = True
        Me.txt_DayName.Size = New System.Drawing.Size(131, 26)
        Me.txt_DayName.TabIndex = 11
        Me.txt_DayName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_DayName
        '
        Me.lbl_DayName.AutoSize = True
        Me.lbl_DayName.Location = New System.Drawing.Point(376, 118)
        Me.lbl_DayName.Name = "lbl_DayName"
        Me.lbl_DayName.Size = New System.Drawing.Size(105, 20)
        Me.lbl_DayName.TabIndex = 10
        Me.lbl_DayName.Text = "Name of Day:"
        '
        'txt_StarDate
        '
        Me.txt_StarDate.Location = New System.Drawing.Point(103, 78)
        Me.txt_StarDate.Name = "txt_StarDate"
        Me.txt_StarDate.ReadOnly = True
        Me.txt_StarDate.Size = New System.Drawing.Size(200, 26)
        Me.txt_StarDate.TabIndex = 9
        Me.txt_StarDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_DayofYear
        '
        Me.txt_DayofYear.Location = New System.Drawing.Point(496, 75)
        Me.txt_DayofYear.Name = "txt_DayofYear"
        Me.txt_DayofYear.ReadOnly = True
        Me.txt_DayofYear.Size = New System.Drawing.Size(131, 26)
        Me.txt_DayofYear.TabIndex = 8
        Me.txt_DayofYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_JulianNumber
        '
        Me.txt_JulianNumber.Location = New System.Drawing.Point(496, 34)
        Me.txt_JulianNumber.Name = "txt_JulianNumber"
        Me.txt_JulianNumber.ReadOnly = True
        Me.txt_JulianNumber.Size = New System.Drawing.Size(131, 26)
        Me.txt_JulianNumber.TabIndex = 5
        Me.txt_JulianNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_StarDate
        '
        Me.lbl_StarDate.AutoSize = True
        Me.lbl_StarDate.Location = New System.Drawing.Point(6, 78)
        Me.lbl_StarDate.Name = "lbl_StarDate"
        Me.lbl_StarDate.Size = New System.Drawing.Size(82, 20)
        Me.lbl_StarDate.TabIndex = 7
        Me.lbl_StarDate.Text = "Star Date:"
        '
        'lbl_DayofYear
        '
        Me.lbl_DayofYear.AutoSize = True
        Me.lbl_DayofYear.Location = New System.Drawing.Point(376, 78)
        Me.lbl_DayofYear.Name = "lbl_DayofYear"
        Me.lbl_DayofYear.Size = New System.Drawing.Size(97, 20)
        Me.lbl_DayofYear.TabIndex = 6
        Me.lbl_DayofYear.Text = "Day of Year:"
        '
        'lbl_Julian
        '
        Me.lbl_Julian.AutoSize = True
        Me.lbl_Julian.Location = New System.Drawing.Point(376, 37)
        Me.lbl_Julian.Name = "lbl_Julian"
        Me.lbl_Julian.Size = New System.Drawing.Size(114, 20)
        Me.lbl_Julian.TabIndex = 5
        Me.lbl_Julian.Text = "Julian Number:"
        '
        'DTPicker1
        '
        Me.DTPicker1.Location = New System.Drawing.Point(103, 34)
        Me.DTPicker1.Name = "DTPicker1"
        Me.DTPicker1.Size = New System.Drawing.Size(200, 26)
        Me.DTPicker1.TabIndex = 4
        Me.DTPicker1.Value = New Date(2021, 7, 29, 13, 41, 56, 0)
        '
        'lbl_Date
        '
        Me.lbl_Date.AutoSize = True
        Me.lbl_Date.Location = New System.Drawing.Point(6, 37)
        Me.lbl_Date.Name = "lbl_Date"
        Me.lbl_Date.Size = New System.Drawing.Size(91, 20)
        Me.lbl_Date.TabIndex = 5
        Me.lbl_Date.Text = "Earth Date:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox2.Controls.Add(Me.txt_JMinutes)
        Me.GroupBox2.Controls.Add(Me.lbl_Minutes)
        Me.GroupBox2.Controls.Add(Me.btn_TimeNow)
        Me.GroupBox2.Controls.Add(Me.txt_Time)
        Me.GroupBox2.Controls.Add(Me.txt_JSeconds)
        Me.GroupBox2.Controls.Add(Me.lbl_JTime)
        Me.GroupBox2.Controls.Add(Me.lbl_Time)
        Me.GroupBox2.Location = New System.Drawing.Point(54, 272)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(660, 130)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Time Conversion"
        '
        'txt_JMinutes
        '
        Me.txt_JMinutes.Location = New System.Drawing.Point(496, 76)
        Me.txt_JMinutes.Name = "txt_JMinutes"
        Me.txt_JMinutes.ReadOnly = True
        Me.txt_JMinutes.Size = New System.Drawing.Size(131, 26)
        Me.txt_JMinutes.TabIndex = 14
        Me.txt_JMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Minutes
        '
        Me.lbl_Minutes.AutoSize = True
        Me.lbl_Minutes.Location = New System.Drawing.Point(367, 79)
        Me.lbl_Minutes.Name = "lbl_Minutes"
        Me.lbl_Minutes.Size = New System.Drawing.Size(69, 20)
        Me.lbl_Minutes.TabIndex = 15
        Me.lbl_Minutes.Text = "Minutes:"
        '
        'btn_TimeNow
        '
        Me.btn_TimeNow.Image = CType(resources.GetObject("btn_TimeNow.Image"), System.Drawing.Image)
        Me.btn_TimeNow.Location = New System.Drawing.Point(279, 38)
        Me.btn_TimeNow.Name = "btn_TimeNow"
        Me.btn_TimeNow.Size = New System.Drawing.Size(24, 24)
        Me.btn_TimeNow.TabIndex = 13
        Me.btn_TimeNow.UseVisualStyleBackColor = True
        '
        'txt_Time
        '
        Me.txt_Time.Location = New System.Drawing.Point(103, 37)
        Me.txt_Time.Name = "txt_Time"
        Me.txt_Time.Size = New System.Drawing.Size(173, 26)
        Me.txt_Time.TabIndex = 9
        Me.txt_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_JSeconds
        '
        Me.txt_JSeconds.Location = New System.Drawing.Point(496, 34)
        Me.txt_JSeconds.Name = "txt_JSeconds"
        Me.txt_JSeconds.ReadOnly = True
        Me.txt_JSeconds.Size = New System.Drawing.Size(131, 26)
        Me.txt_JSeconds.TabIndex = 5
        Me.txt_JSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_JTime
        '
        Me.lbl_JTime.AutoSize = True
        Me.lbl_JTime.Location = New System.Drawing.Point(367, 37)
        Me.lbl_JTime.Name = "lbl_JTime"
        Me.lbl_JTime.Size = New System.Drawing.Size(76, 20)
        Me.lbl_JTime.TabIndex = 5
        Me.lbl_JTime.Text = "Seconds:"
        '
        'lbl_Time
        '
        Me.lbl_Time.AutoSize = True
        Me.lbl_Time.Location = New System.Drawing.Point(6, 37)
        Me.lbl_Time.Name = "lbl_Time"
        Me.lbl_Time.Size = New System.Drawing.Size(90, 20)
        Me.lbl_Time.TabIndex = 5
        Me.lbl_Time.Text = "Earth Time:"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(768, 459)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pic_Peldevan)
        Me.Controls.Add(Me.lbl_Title)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(784, 498)
        Me.MinimumSize = New System.Drawing.Size(784, 498)
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Star Date 2021, by Peldevan Jaltalia"
        CType(Me.pic_Peldevan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Title As Label
    Friend WithEvents pic_Peldevan As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DTPicker1 As DateTimePicker
    Friend WithEvents lbl_Date As Label
    Friend WithEvents lbl_StarDate As Label
    Friend WithEvents lbl_DayofYear As Label
    Friend WithEvents lbl_Julian As Label
    Friend WithEvents txt_StarDate As TextBox
    Friend WithEvents txt_DayofYear As TextBox
    Friend WithEvents txt_JulianNumber As TextBox
    Friend WithEvents txt_DayName As TextBox
    Friend WithEvents lbl_DayName As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txt_Time As TextBox
    Friend WithEvents txt_JSeconds As TextBox
    Friend WithEvents lbl_JTime As Label
    Friend WithEvents lbl_Time As Label
    Friend WithEvents btn_TimeNow As Button
    Friend WithEvents txt_JMinutes As TextBox
    Friend WithEvents lbl_Minutes As Label
End Class
