<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmManageBell
    Inherits DevComponents.DotNetBar.Metro.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmManageBell))
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.btnPlayLec = New DevComponents.DotNetBar.ButtonX()
        Me.btnSelectLec = New DevComponents.DotNetBar.ButtonX()
        Me.btnDelLec = New DevComponents.DotNetBar.ButtonX()
        Me.btnDelBreak = New DevComponents.DotNetBar.ButtonX()
        Me.btnSelectBreak = New DevComponents.DotNetBar.ButtonX()
        Me.btnPlayBreak = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.btnDellDism = New DevComponents.DotNetBar.ButtonX()
        Me.btnSelectDism = New DevComponents.DotNetBar.ButtonX()
        Me.btnPlayDism = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(82, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Lecture Bell"
        '
        'btnPlayLec
        '
        Me.btnPlayLec.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPlayLec.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnPlayLec.Location = New System.Drawing.Point(147, 12)
        Me.btnPlayLec.Name = "btnPlayLec"
        Me.btnPlayLec.Size = New System.Drawing.Size(75, 23)
        Me.btnPlayLec.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPlayLec.TabIndex = 2
        Me.btnPlayLec.Text = "PLAY"
        '
        'btnSelectLec
        '
        Me.btnSelectLec.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSelectLec.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSelectLec.Location = New System.Drawing.Point(228, 12)
        Me.btnSelectLec.Name = "btnSelectLec"
        Me.btnSelectLec.Size = New System.Drawing.Size(91, 23)
        Me.btnSelectLec.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSelectLec.TabIndex = 3
        Me.btnSelectLec.Text = "SET BELL"
        '
        'btnDelLec
        '
        Me.btnDelLec.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDelLec.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDelLec.Location = New System.Drawing.Point(325, 12)
        Me.btnDelLec.Name = "btnDelLec"
        Me.btnDelLec.Size = New System.Drawing.Size(91, 23)
        Me.btnDelLec.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDelLec.TabIndex = 4
        Me.btnDelLec.Text = "DELETE BELL"
        '
        'btnDelBreak
        '
        Me.btnDelBreak.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDelBreak.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDelBreak.Location = New System.Drawing.Point(325, 41)
        Me.btnDelBreak.Name = "btnDelBreak"
        Me.btnDelBreak.Size = New System.Drawing.Size(91, 23)
        Me.btnDelBreak.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDelBreak.TabIndex = 9
        Me.btnDelBreak.Text = "DELETE BELL"
        '
        'btnSelectBreak
        '
        Me.btnSelectBreak.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSelectBreak.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSelectBreak.Location = New System.Drawing.Point(228, 41)
        Me.btnSelectBreak.Name = "btnSelectBreak"
        Me.btnSelectBreak.Size = New System.Drawing.Size(91, 23)
        Me.btnSelectBreak.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSelectBreak.TabIndex = 8
        Me.btnSelectBreak.Text = "SET BELL"
        '
        'btnPlayBreak
        '
        Me.btnPlayBreak.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPlayBreak.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnPlayBreak.Location = New System.Drawing.Point(147, 41)
        Me.btnPlayBreak.Name = "btnPlayBreak"
        Me.btnPlayBreak.Size = New System.Drawing.Size(75, 23)
        Me.btnPlayBreak.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPlayBreak.TabIndex = 7
        Me.btnPlayBreak.Text = "PLAY"
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(12, 41)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(82, 23)
        Me.LabelX4.TabIndex = 5
        Me.LabelX4.Text = "Break Bell"
        '
        'btnDellDism
        '
        Me.btnDellDism.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDellDism.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDellDism.Location = New System.Drawing.Point(325, 70)
        Me.btnDellDism.Name = "btnDellDism"
        Me.btnDellDism.Size = New System.Drawing.Size(91, 23)
        Me.btnDellDism.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDellDism.TabIndex = 14
        Me.btnDellDism.Text = "DELETE BELL"
        '
        'btnSelectDism
        '
        Me.btnSelectDism.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSelectDism.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSelectDism.Location = New System.Drawing.Point(228, 70)
        Me.btnSelectDism.Name = "btnSelectDism"
        Me.btnSelectDism.Size = New System.Drawing.Size(91, 23)
        Me.btnSelectDism.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSelectDism.TabIndex = 13
        Me.btnSelectDism.Text = "SET BELL"
        '
        'btnPlayDism
        '
        Me.btnPlayDism.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPlayDism.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnPlayDism.Location = New System.Drawing.Point(147, 70)
        Me.btnPlayDism.Name = "btnPlayDism"
        Me.btnPlayDism.Size = New System.Drawing.Size(75, 23)
        Me.btnPlayDism.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnPlayDism.TabIndex = 12
        Me.btnPlayDism.Text = "PLAY"
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(12, 70)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(82, 23)
        Me.LabelX6.TabIndex = 10
        Me.LabelX6.Text = "School Dism"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(109, 70)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(32, 23)
        Me.AxWindowsMediaPlayer1.TabIndex = 15
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'FrmManageBell
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(427, 100)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.btnDellDism)
        Me.Controls.Add(Me.btnSelectDism)
        Me.Controls.Add(Me.btnPlayDism)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.btnDelBreak)
        Me.Controls.Add(Me.btnSelectBreak)
        Me.Controls.Add(Me.btnPlayBreak)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.btnDelLec)
        Me.Controls.Add(Me.btnSelectLec)
        Me.Controls.Add(Me.btnPlayLec)
        Me.Controls.Add(Me.LabelX1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmManageBell"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manage Bell Sounds"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnPlayLec As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSelectLec As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDelLec As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDelBreak As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSelectBreak As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPlayBreak As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnDellDism As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSelectDism As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPlayDism As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
End Class
