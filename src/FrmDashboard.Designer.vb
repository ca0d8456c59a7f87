<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDashboard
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDashboard))
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.bellID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SrNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bellTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DTYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DMON = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DTUE = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DWED = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DTHU = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DFRI = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DSAT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DSUN = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.btnManageBellSound = New DevComponents.DotNetBar.ButtonX()
        Me.btnRemove = New DevComponents.DotNetBar.ButtonX()
        Me.btnAddNew = New DevComponents.DotNetBar.ButtonX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelEx1.SuspendLayout()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerColorTint = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2013
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)))
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.PanelEx1.Controls.Add(Me.DataGridViewX1)
        Me.PanelEx1.Controls.Add(Me.PanelEx2)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(797, 499)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 1
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bellID, Me.SrNo, Me.bellTime, Me.DTYPE, Me.DMON, Me.DTUE, Me.DWED, Me.DTHU, Me.DFRI, Me.DSAT, Me.DSUN})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewX1.Size = New System.Drawing.Size(797, 430)
        Me.DataGridViewX1.TabIndex = 5
        '
        'bellID
        '
        Me.bellID.HeaderText = "ID"
        Me.bellID.Name = "bellID"
        Me.bellID.ReadOnly = True
        Me.bellID.Visible = False
        '
        'SrNo
        '
        Me.SrNo.HeaderText = "SR NO"
        Me.SrNo.Name = "SrNo"
        Me.SrNo.ReadOnly = True
        Me.SrNo.Width = 60
        '
        'bellTime
        '
        Me.bellTime.HeaderText = "TIME"
        Me.bellTime.Name = "bellTime"
        Me.bellTime.ReadOnly = True
        Me.bellTime.Width = 80
        '
        'DTYPE
        '
        Me.DTYPE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DTYPE.HeaderText = "BELL TYPE"
        Me.DTYPE.Name = "DTYPE"
        Me.DTYPE.ReadOnly = True
        '
        'DMON
        '
        Me.DMON.HeaderText = "MON"
        Me.DMON.Name = "DMON"
        Me.DMON.ReadOnly = True
        Me.DMON.Width = 60
        '
        'DTUE
        '
        Me.DTUE.HeaderText = "TUE"
        Me.DTUE.Name = "DTUE"
        Me.DTUE.ReadOnly = True
        Me.DTUE.Width = 60
        '
        'DWED
        '
        Me.DWED.HeaderText = "WED"
        Me.DWED.Name = "DWED"
        Me.DWED.ReadOnly = True
        Me.DWED.Width = 60
        '
        'DTHU
        '
        Me.DTHU.HeaderText = "THU"
        Me.DTHU.Name = "DTHU"
        Me.DTHU.ReadOnly = True
        Me.DTHU.Width = 60
        '
        'DFRI
        '
        Me.DFRI.HeaderText = "FRI"
        Me.DFRI.Name = "DFRI"
        Me.DFRI.ReadOnly = True
        Me.DFRI.Width = 60
        '
        'DSAT
        '
        Me.DSAT.HeaderText = "SAT"
        Me.DSAT.Name = "DSAT"
        Me.DSAT.ReadOnly = True
        Me.DSAT.Width = 60
        '
        'DSUN
        '
        Me.DSUN.HeaderText = "SUN"
        Me.DSUN.Name = "DSUN"
        Me.DSUN.ReadOnly = True
        Me.DSUN.Width = 60
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.PanelEx2.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.PanelEx2.Controls.Add(Me.btnManageBellSound)
        Me.PanelEx2.Controls.Add(Me.btnRemove)
        Me.PanelEx2.Controls.Add(Me.btnAddNew)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelEx2.Location = New System.Drawing.Point(0, 430)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(797, 69)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 3
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(176, 6)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 51)
        Me.AxWindowsMediaPlayer1.TabIndex = 3
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'btnManageBellSound
        '
        Me.btnManageBellSound.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnManageBellSound.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnManageBellSound.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManageBellSound.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnManageBellSound.Location = New System.Drawing.Point(650, 6)
        Me.btnManageBellSound.Name = "btnManageBellSound"
        Me.btnManageBellSound.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.btnManageBellSound.Size = New System.Drawing.Size(135, 57)
        Me.btnManageBellSound.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btnManageBellSound.Symbol = ChrW(&HF001)
        Me.btnManageBellSound.TabIndex = 2
        Me.btnManageBellSound.Text = "Manage Bell Sound"
        '
        'btnRemove
        '
        Me.btnRemove.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRemove.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnRemove.Enabled = False
        Me.btnRemove.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRemove.Location = New System.Drawing.Point(94, 6)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.btnRemove.Size = New System.Drawing.Size(76, 57)
        Me.btnRemove.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btnRemove.Symbol = ChrW(&HF1F8)
        Me.btnRemove.TabIndex = 1
        Me.btnRemove.Text = "DELETE"
        '
        'btnAddNew
        '
        Me.btnAddNew.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAddNew.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnAddNew.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNew.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAddNew.Location = New System.Drawing.Point(12, 6)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(10)
        Me.btnAddNew.Size = New System.Drawing.Size(76, 57)
        Me.btnAddNew.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btnAddNew.Symbol = ChrW(&HF067)
        Me.btnAddNew.TabIndex = 0
        Me.btnAddNew.Text = "ADD NEW"
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "School Bell Timer"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'FrmDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 499)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "FrmDashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "School Bell Timer"
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnRemove As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnAddNew As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnManageBellSound As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents bellID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SrNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bellTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DMON As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DTUE As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DWED As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DTHU As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DFRI As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DSAT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DSUN As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
