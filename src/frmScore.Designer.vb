Imports Microsoft.VisualBasic.PowerPacks
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScore
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScore))
        Me.components = New System.ComponentModel.Container()
        Me.PanelLed = New System.Windows.Forms.Panel()
        Me.LabelTO = New System.Windows.Forms.Label()
        Me.LabelGameName = New System.Windows.Forms.Label()
        Me.LabelGuestScore2 = New System.Windows.Forms.Label()
        Me.LabelGuestScore1 = New System.Windows.Forms.Label()
        Me.LabelHomeScore2 = New System.Windows.Forms.Label()
        Me.LabelHomeScore1 = New System.Windows.Forms.Label()
        Me.PictureHomeScore2 = New System.Windows.Forms.PictureBox()
        Me.PictureHomeScore1 = New System.Windows.Forms.PictureBox()
        Me.LabelPeriod = New System.Windows.Forms.Label()
        Me.LabelGuest = New System.Windows.Forms.Label()
        Me.LabelHome = New System.Windows.Forms.Label()
        Me.LabelCurrentMinute2 = New System.Windows.Forms.Label()
        Me.LabelCurrentHour2 = New System.Windows.Forms.Label()
        Me.LabelCurrentColon = New System.Windows.Forms.Label()
        Me.LabelCurrentMinute1 = New System.Windows.Forms.Label()
        Me.LabelCurrentHour1 = New System.Windows.Forms.Label()
        Me.PictureCurrentMinute2 = New System.Windows.Forms.PictureBox()
        Me.PictureCurrentHour2 = New System.Windows.Forms.PictureBox()
        Me.PictureCurrentColon = New System.Windows.Forms.PictureBox()
        Me.PictureCurrentMinute1 = New System.Windows.Forms.PictureBox()
        Me.PictureCurrentHour1 = New System.Windows.Forms.PictureBox()
        Me.PictureGuestScore2 = New System.Windows.Forms.PictureBox()
        Me.PictureGuestScore1 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleClock = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleForm = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.imgScoreBlue = New System.Windows.Forms.ImageList(Me.components)
        Me.imgScoreRed = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelLed.SuspendLayout()
        CType(Me.PictureHomeScore2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureHomeScore1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureCurrentMinute2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureCurrentHour2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureCurrentColon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureCurrentMinute1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureCurrentHour1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureGuestScore2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureGuestScore1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelLed
        '
        Me.PanelLed.Controls.Add(Me.LabelTO)
        Me.PanelLed.Controls.Add(Me.LabelGameName)
        Me.PanelLed.Controls.Add(Me.LabelGuestScore2)
        Me.PanelLed.Controls.Add(Me.LabelGuestScore1)
        Me.PanelLed.Controls.Add(Me.LabelHomeScore2)
        Me.PanelLed.Controls.Add(Me.LabelHomeScore1)
        Me.PanelLed.Controls.Add(Me.PictureHomeScore2)
        Me.PanelLed.Controls.Add(Me.PictureHomeScore1)
        Me.PanelLed.Controls.Add(Me.LabelPeriod)
        Me.PanelLed.Controls.Add(Me.LabelGuest)
        Me.PanelLed.Controls.Add(Me.LabelHome)
        Me.PanelLed.Controls.Add(Me.LabelCurrentMinute2)
        Me.PanelLed.Controls.Add(Me.LabelCurrentHour2)
        Me.PanelLed.Controls.Add(Me.LabelCurrentColon)
        Me.PanelLed.Controls.Add(Me.LabelCurrentMinute1)
        Me.PanelLed.Controls.Add(Me.LabelCurrentHour1)
        Me.PanelLed.Controls.Add(Me.PictureCurrentMinute2)
        Me.PanelLed.Controls.Add(Me.PictureCurrentHour2)
        Me.PanelLed.Controls.Add(Me.PictureCurrentColon)
        Me.PanelLed.Controls.Add(Me.PictureCurrentMinute1)
        Me.PanelLed.Controls.Add(Me.PictureCurrentHour1)
        Me.PanelLed.Controls.Add(Me.PictureGuestScore2)
        Me.PanelLed.Controls.Add(Me.PictureGuestScore1)
        Me.PanelLed.Controls.Add(Me.ShapeContainer1)
        Me.PanelLed.Location = New System.Drawing.Point(0, 0)
        Me.PanelLed.Name = "PanelLed"
        Me.PanelLed.Size = New System.Drawing.Size(480, 288)
        Me.PanelLed.TabIndex = 161
        '
        'LabelTO
        '
        Me.LabelTO.AutoSize = True
        Me.LabelTO.BackColor = System.Drawing.Color.Black
        Me.LabelTO.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTO.ForeColor = System.Drawing.Color.Red
        Me.LabelTO.Location = New System.Drawing.Point(175, 169)
        Me.LabelTO.Name = "LabelTO"
        Me.LabelTO.Size = New System.Drawing.Size(39, 23)
        Me.LabelTO.TabIndex = 183
        Me.LabelTO.Text = "TO"
        Me.LabelTO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelTO.Visible = False
        '
        'LabelGameName
        '
        Me.LabelGameName.BackColor = System.Drawing.Color.Green
        Me.LabelGameName.Font = New System.Drawing.Font("Microsoft YaHei", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelGameName.ForeColor = System.Drawing.Color.Red
        Me.LabelGameName.Location = New System.Drawing.Point(0, 2)
        Me.LabelGameName.Name = "LabelGameName"
        Me.LabelGameName.Size = New System.Drawing.Size(482, 36)
        Me.LabelGameName.TabIndex = 182
        Me.LabelGameName.Text = "示例公开赛"
        Me.LabelGameName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGuestScore2
        '
        Me.LabelGuestScore2.BackColor = System.Drawing.Color.Black
        Me.LabelGuestScore2.Font = New System.Drawing.Font("Ticking Timebomb BB", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGuestScore2.ForeColor = System.Drawing.Color.Yellow
        Me.LabelGuestScore2.Location = New System.Drawing.Point(247, 166)
        Me.LabelGuestScore2.Name = "LabelGuestScore2"
        Me.LabelGuestScore2.Size = New System.Drawing.Size(58, 93)
        Me.LabelGuestScore2.TabIndex = 180
        Me.LabelGuestScore2.Text = "0"
        Me.LabelGuestScore2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGuestScore1
        '
        Me.LabelGuestScore1.BackColor = System.Drawing.Color.Black
        Me.LabelGuestScore1.Font = New System.Drawing.Font("Ticking Timebomb BB", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGuestScore1.ForeColor = System.Drawing.Color.Yellow
        Me.LabelGuestScore1.Location = New System.Drawing.Point(213, 156)
        Me.LabelGuestScore1.Name = "LabelGuestScore1"
        Me.LabelGuestScore1.Size = New System.Drawing.Size(58, 93)
        Me.LabelGuestScore1.TabIndex = 179
        Me.LabelGuestScore1.Text = "0"
        Me.LabelGuestScore1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHomeScore2
        '
        Me.LabelHomeScore2.BackColor = System.Drawing.Color.Black
        Me.LabelHomeScore2.Font = New System.Drawing.Font("Ticking Timebomb BB", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHomeScore2.ForeColor = System.Drawing.Color.Yellow
        Me.LabelHomeScore2.Location = New System.Drawing.Point(38, 156)
        Me.LabelHomeScore2.Name = "LabelHomeScore2"
        Me.LabelHomeScore2.Size = New System.Drawing.Size(58, 93)
        Me.LabelHomeScore2.TabIndex = 176
        Me.LabelHomeScore2.Text = "0"
        Me.LabelHomeScore2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHomeScore1
        '
        Me.LabelHomeScore1.BackColor = System.Drawing.Color.Black
        Me.LabelHomeScore1.Font = New System.Drawing.Font("Ticking Timebomb BB", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHomeScore1.ForeColor = System.Drawing.Color.Yellow
        Me.LabelHomeScore1.Location = New System.Drawing.Point(58, 154)
        Me.LabelHomeScore1.Name = "LabelHomeScore1"
        Me.LabelHomeScore1.Size = New System.Drawing.Size(58, 93)
        Me.LabelHomeScore1.TabIndex = 175
        Me.LabelHomeScore1.Text = "0"
        Me.LabelHomeScore1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureHomeScore2
        '
        Me.PictureHomeScore2.BackColor = System.Drawing.Color.Black
        Me.PictureHomeScore2.Location = New System.Drawing.Point(74, 170)
        Me.PictureHomeScore2.Name = "PictureHomeScore2"
        Me.PictureHomeScore2.Size = New System.Drawing.Size(53, 78)
        Me.PictureHomeScore2.TabIndex = 177
        Me.PictureHomeScore2.TabStop = False
        '
        'PictureHomeScore1
        '
        Me.PictureHomeScore1.BackColor = System.Drawing.Color.Black
        Me.PictureHomeScore1.Location = New System.Drawing.Point(14, 166)
        Me.PictureHomeScore1.Name = "PictureHomeScore1"
        Me.PictureHomeScore1.Size = New System.Drawing.Size(53, 78)
        Me.PictureHomeScore1.TabIndex = 174
        Me.PictureHomeScore1.TabStop = False
        '
        'LabelPeriod
        '
        Me.LabelPeriod.BackColor = System.Drawing.Color.Black
        Me.LabelPeriod.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPeriod.ForeColor = System.Drawing.Color.White
        Me.LabelPeriod.Location = New System.Drawing.Point(122, 105)
        Me.LabelPeriod.Name = "LabelPeriod"
        Me.LabelPeriod.Size = New System.Drawing.Size(127, 27)
        Me.LabelPeriod.TabIndex = 173
        Me.LabelPeriod.Text = "Penalty Kick"
        Me.LabelPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGuest
        '
        Me.LabelGuest.AutoSize = True
        Me.LabelGuest.Font = New System.Drawing.Font("Century", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGuest.ForeColor = System.Drawing.Color.White
        Me.LabelGuest.Location = New System.Drawing.Point(232, 132)
        Me.LabelGuest.Name = "LabelGuest"
        Me.LabelGuest.Size = New System.Drawing.Size(132, 25)
        Me.LabelGuest.TabIndex = 172
        Me.LabelGuest.Text = "Guest Team"
        Me.LabelGuest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHome
        '
        Me.LabelHome.AutoSize = True
        Me.LabelHome.Font = New System.Drawing.Font("Century", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHome.ForeColor = System.Drawing.Color.White
        Me.LabelHome.Location = New System.Drawing.Point(9, 154)
        Me.LabelHome.Name = "LabelHome"
        Me.LabelHome.Size = New System.Drawing.Size(133, 25)
        Me.LabelHome.TabIndex = 171
        Me.LabelHome.Text = "Home Team"
        Me.LabelHome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCurrentMinute2
        '
        Me.LabelCurrentMinute2.BackColor = System.Drawing.Color.Black
        Me.LabelCurrentMinute2.Font = New System.Drawing.Font("Ticking Timebomb BB", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentMinute2.ForeColor = System.Drawing.Color.Red
        Me.LabelCurrentMinute2.Location = New System.Drawing.Point(277, 92)
        Me.LabelCurrentMinute2.Name = "LabelCurrentMinute2"
        Me.LabelCurrentMinute2.Size = New System.Drawing.Size(58, 64)
        Me.LabelCurrentMinute2.TabIndex = 165
        Me.LabelCurrentMinute2.Text = "0"
        Me.LabelCurrentMinute2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCurrentHour2
        '
        Me.LabelCurrentHour2.BackColor = System.Drawing.Color.Black
        Me.LabelCurrentHour2.Font = New System.Drawing.Font("Ticking Timebomb BB", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentHour2.ForeColor = System.Drawing.Color.Red
        Me.LabelCurrentHour2.Location = New System.Drawing.Point(84, 92)
        Me.LabelCurrentHour2.Name = "LabelCurrentHour2"
        Me.LabelCurrentHour2.Size = New System.Drawing.Size(58, 64)
        Me.LabelCurrentHour2.TabIndex = 164
        Me.LabelCurrentHour2.Text = "0"
        Me.LabelCurrentHour2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCurrentColon
        '
        Me.LabelCurrentColon.AutoSize = True
        Me.LabelCurrentColon.BackColor = System.Drawing.Color.Black
        Me.LabelCurrentColon.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentColon.ForeColor = System.Drawing.Color.White
        Me.LabelCurrentColon.Location = New System.Drawing.Point(152, 96)
        Me.LabelCurrentColon.Name = "LabelCurrentColon"
        Me.LabelCurrentColon.Size = New System.Drawing.Size(40, 55)
        Me.LabelCurrentColon.TabIndex = 163
        Me.LabelCurrentColon.Text = ":"
        Me.LabelCurrentColon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCurrentMinute1
        '
        Me.LabelCurrentMinute1.BackColor = System.Drawing.Color.Black
        Me.LabelCurrentMinute1.Font = New System.Drawing.Font("Ticking Timebomb BB", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentMinute1.ForeColor = System.Drawing.Color.Red
        Me.LabelCurrentMinute1.Location = New System.Drawing.Point(213, 92)
        Me.LabelCurrentMinute1.Name = "LabelCurrentMinute1"
        Me.LabelCurrentMinute1.Size = New System.Drawing.Size(58, 64)
        Me.LabelCurrentMinute1.TabIndex = 162
        Me.LabelCurrentMinute1.Text = "0"
        Me.LabelCurrentMinute1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCurrentHour1
        '
        Me.LabelCurrentHour1.BackColor = System.Drawing.Color.Black
        Me.LabelCurrentHour1.Font = New System.Drawing.Font("Ticking Timebomb BB", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentHour1.ForeColor = System.Drawing.Color.Red
        Me.LabelCurrentHour1.Location = New System.Drawing.Point(38, 92)
        Me.LabelCurrentHour1.Name = "LabelCurrentHour1"
        Me.LabelCurrentHour1.Size = New System.Drawing.Size(58, 64)
        Me.LabelCurrentHour1.TabIndex = 161
        Me.LabelCurrentHour1.Text = "0"
        Me.LabelCurrentHour1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureCurrentMinute2
        '
        Me.PictureCurrentMinute2.BackColor = System.Drawing.Color.Black
        Me.PictureCurrentMinute2.Location = New System.Drawing.Point(229, 50)
        Me.PictureCurrentMinute2.Name = "PictureCurrentMinute2"
        Me.PictureCurrentMinute2.Size = New System.Drawing.Size(31, 48)
        Me.PictureCurrentMinute2.TabIndex = 170
        Me.PictureCurrentMinute2.TabStop = False
        '
        'PictureCurrentHour2
        '
        Me.PictureCurrentHour2.BackColor = System.Drawing.Color.Black
        Me.PictureCurrentHour2.Location = New System.Drawing.Point(127, 50)
        Me.PictureCurrentHour2.Name = "PictureCurrentHour2"
        Me.PictureCurrentHour2.Size = New System.Drawing.Size(31, 48)
        Me.PictureCurrentHour2.TabIndex = 169
        Me.PictureCurrentHour2.TabStop = False
        '
        'PictureCurrentColon
        '
        Me.PictureCurrentColon.BackColor = System.Drawing.Color.Black
        Me.PictureCurrentColon.Location = New System.Drawing.Point(164, 50)
        Me.PictureCurrentColon.Name = "PictureCurrentColon"
        Me.PictureCurrentColon.Size = New System.Drawing.Size(20, 56)
        Me.PictureCurrentColon.TabIndex = 168
        Me.PictureCurrentColon.TabStop = False
        '
        'PictureCurrentMinute1
        '
        Me.PictureCurrentMinute1.BackColor = System.Drawing.Color.Black
        Me.PictureCurrentMinute1.Location = New System.Drawing.Point(192, 50)
        Me.PictureCurrentMinute1.Name = "PictureCurrentMinute1"
        Me.PictureCurrentMinute1.Size = New System.Drawing.Size(31, 48)
        Me.PictureCurrentMinute1.TabIndex = 167
        Me.PictureCurrentMinute1.TabStop = False
        '
        'PictureCurrentHour1
        '
        Me.PictureCurrentHour1.BackColor = System.Drawing.Color.Black
        Me.PictureCurrentHour1.Location = New System.Drawing.Point(105, 49)
        Me.PictureCurrentHour1.Name = "PictureCurrentHour1"
        Me.PictureCurrentHour1.Size = New System.Drawing.Size(31, 48)
        Me.PictureCurrentHour1.TabIndex = 166
        Me.PictureCurrentHour1.TabStop = False
        '
        'PictureGuestScore2
        '
        Me.PictureGuestScore2.BackColor = System.Drawing.Color.Black
        Me.PictureGuestScore2.Location = New System.Drawing.Point(311, 170)
        Me.PictureGuestScore2.Name = "PictureGuestScore2"
        Me.PictureGuestScore2.Size = New System.Drawing.Size(53, 78)
        Me.PictureGuestScore2.TabIndex = 181
        Me.PictureGuestScore2.TabStop = False
        '
        'PictureGuestScore1
        '
        Me.PictureGuestScore1.BackColor = System.Drawing.Color.Black
        Me.PictureGuestScore1.Location = New System.Drawing.Point(331, 115)
        Me.PictureGuestScore1.Name = "PictureGuestScore1"
        Me.PictureGuestScore1.Size = New System.Drawing.Size(53, 78)
        Me.PictureGuestScore1.TabIndex = 178
        Me.PictureGuestScore1.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleClock, Me.RectangleForm})
        Me.ShapeContainer1.Size = New System.Drawing.Size(480, 288)
        Me.ShapeContainer1.TabIndex = 184
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleClock
        '
        Me.RectangleClock.BorderColor = System.Drawing.Color.White
        Me.RectangleClock.BorderWidth = 3
        Me.RectangleClock.CornerRadius = 10
        Me.RectangleClock.Location = New System.Drawing.Point(154, 40)
        Me.RectangleClock.Name = "RectangleClock"
        Me.RectangleClock.Size = New System.Drawing.Size(156, 55)
        '
        'RectangleForm
        '
        Me.RectangleForm.BorderColor = System.Drawing.Color.White
        Me.RectangleForm.BorderWidth = 3
        Me.RectangleForm.Location = New System.Drawing.Point(3, 40)
        Me.RectangleForm.Name = "RectangleForm"
        Me.RectangleForm.Size = New System.Drawing.Size(474, 243)
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(480, 415)
        Me.AxWindowsMediaPlayer1.TabIndex = 162
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'imgScoreBlue
        '
        Me.imgScoreBlue.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgScoreBlue.ImageSize = New System.Drawing.Size(53, 78)
        Me.imgScoreBlue.TransparentColor = System.Drawing.Color.Transparent
        Me.imgScoreBlue.Images.AddStrip(CType(resources.GetObject("imgScoreBlue.Strip"), System.Drawing.Image))
        '
        'imgScoreRed
        '
        Me.imgScoreRed.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgScoreRed.ImageSize = New System.Drawing.Size(53, 78)
        Me.imgScoreRed.TransparentColor = System.Drawing.Color.Transparent
        Me.imgScoreRed.Images.AddStrip(CType(resources.GetObject("imgScoreRed.Strip"), System.Drawing.Image))
        '
        'frmScore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(480, 416)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelLed)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmScore"
        Me.Text = "frmScore"
        Me.PanelLed.ResumeLayout(False)
        Me.PanelLed.PerformLayout()
        CType(Me.PictureHomeScore2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureHomeScore1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureCurrentMinute2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureCurrentHour2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureCurrentColon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureCurrentMinute1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureCurrentHour1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureGuestScore2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureGuestScore1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelLed As System.Windows.Forms.Panel
    Friend WithEvents LabelTO As System.Windows.Forms.Label
    Friend WithEvents LabelGameName As System.Windows.Forms.Label
    Friend WithEvents LabelGuestScore2 As System.Windows.Forms.Label
    Friend WithEvents LabelGuestScore1 As System.Windows.Forms.Label
    Friend WithEvents LabelHomeScore2 As System.Windows.Forms.Label
    Friend WithEvents LabelHomeScore1 As System.Windows.Forms.Label
    Friend WithEvents PictureHomeScore2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureHomeScore1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelPeriod As System.Windows.Forms.Label
    Friend WithEvents LabelGuest As System.Windows.Forms.Label
    Friend WithEvents LabelHome As System.Windows.Forms.Label
    Friend WithEvents LabelCurrentMinute2 As System.Windows.Forms.Label
    Friend WithEvents LabelCurrentHour2 As System.Windows.Forms.Label
    Friend WithEvents LabelCurrentColon As System.Windows.Forms.Label
    Friend WithEvents LabelCurrentMinute1 As System.Windows.Forms.Label
    Friend WithEvents LabelCurrentHour1 As System.Windows.Forms.Label
    Friend WithEvents PictureCurrentMinute2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureCurrentHour2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureCurrentColon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureCurrentMinute1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureCurrentHour1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureGuestScore2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureGuestScore1 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleClock As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleForm As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents imgScoreBlue As System.Windows.Forms.ImageList
    Friend WithEvents imgScoreRed As System.Windows.Forms.ImageList
End Class
