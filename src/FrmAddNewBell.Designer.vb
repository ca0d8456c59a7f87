<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAddNewBell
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAddNewBell))
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.bellTime = New DevComponents.Editors.DateTimeAdv.TimeSelector()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.chkSun = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkSat = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkFri = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkThu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkWed = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkTue = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkMon = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.rbSchoolDis = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.rbBreak = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.rbLectureChange = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnSave.Location = New System.Drawing.Point(470, 248)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 30)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "SAVE"
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnCancel.Location = New System.Drawing.Point(389, 248)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 30)
        Me.btnCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "CANCEL"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.bellTime)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(5, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(263, 230)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 15
        Me.GroupPanel1.Text = "TIME"
        '
        'bellTime
        '
        Me.bellTime.AutoSize = True
        '
        '
        '
        Me.bellTime.BackgroundStyle.Class = "ItemPanel"
        Me.bellTime.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bellTime.ContainerControlProcessDialogKey = True
        Me.bellTime.ForeColor = System.Drawing.Color.Black
        Me.bellTime.Location = New System.Drawing.Point(2, 3)
        Me.bellTime.Name = "bellTime"
        Me.bellTime.OkButtonVisible = False
        Me.bellTime.Size = New System.Drawing.Size(252, 186)
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.chkSun)
        Me.GroupPanel2.Controls.Add(Me.chkSat)
        Me.GroupPanel2.Controls.Add(Me.chkFri)
        Me.GroupPanel2.Controls.Add(Me.chkThu)
        Me.GroupPanel2.Controls.Add(Me.chkWed)
        Me.GroupPanel2.Controls.Add(Me.chkTue)
        Me.GroupPanel2.Controls.Add(Me.chkMon)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(274, 12)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(115, 230)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 16
        Me.GroupPanel2.Text = "DAYS"
        '
        'chkSun
        '
        Me.chkSun.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.chkSun.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSun.ForeColor = System.Drawing.Color.Black
        Me.chkSun.Location = New System.Drawing.Point(5, 178)
        Me.chkSun.Name = "chkSun"
        Me.chkSun.Size = New System.Drawing.Size(100, 23)
        Me.chkSun.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSun.TabIndex = 15
        Me.chkSun.Text = "SUNDAY"
        '
        'chkSat
        '
        Me.chkSat.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.chkSat.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSat.ForeColor = System.Drawing.Color.Black
        Me.chkSat.Location = New System.Drawing.Point(5, 149)
        Me.chkSat.Name = "chkSat"
        Me.chkSat.Size = New System.Drawing.Size(100, 23)
        Me.chkSat.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSat.TabIndex = 14
        Me.chkSat.Text = "SATURDAY"
        '
        'chkFri
        '
        Me.chkFri.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.chkFri.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkFri.ForeColor = System.Drawing.Color.Black
        Me.chkFri.Location = New System.Drawing.Point(5, 120)
        Me.chkFri.Name = "chkFri"
        Me.chkFri.Size = New System.Drawing.Size(100, 23)
        Me.chkFri.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkFri.TabIndex = 13
        Me.chkFri.Text = "FRIDAY"
        '
        'chkThu
        '
        Me.chkThu.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.chkThu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkThu.ForeColor = System.Drawing.Color.Black
        Me.chkThu.Location = New System.Drawing.Point(5, 91)
        Me.chkThu.Name = "chkThu"
        Me.chkThu.Size = New System.Drawing.Size(100, 23)
        Me.chkThu.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkThu.TabIndex = 12
        Me.chkThu.Text = "THURSDAY"
        '
        'chkWed
        '
        Me.chkWed.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.chkWed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkWed.ForeColor = System.Drawing.Color.Black
        Me.chkWed.Location = New System.Drawing.Point(5, 62)
        Me.chkWed.Name = "chkWed"
        Me.chkWed.Size = New System.Drawing.Size(100, 23)
        Me.chkWed.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkWed.TabIndex = 11
        Me.chkWed.Text = "WEDNESDAY"
        '
        'chkTue
        '
        Me.chkTue.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.chkTue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkTue.ForeColor = System.Drawing.Color.Black
        Me.chkTue.Location = New System.Drawing.Point(5, 33)
        Me.chkTue.Name = "chkTue"
        Me.chkTue.Size = New System.Drawing.Size(100, 23)
        Me.chkTue.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkTue.TabIndex = 10
        Me.chkTue.Text = "TUESDAY"
        '
        'chkMon
        '
        Me.chkMon.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.chkMon.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkMon.ForeColor = System.Drawing.Color.Black
        Me.chkMon.Location = New System.Drawing.Point(5, 4)
        Me.chkMon.Name = "chkMon"
        Me.chkMon.Size = New System.Drawing.Size(100, 23)
        Me.chkMon.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkMon.TabIndex = 9
        Me.chkMon.Text = "MONDAY"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.rbSchoolDis)
        Me.GroupPanel3.Controls.Add(Me.rbBreak)
        Me.GroupPanel3.Controls.Add(Me.rbLectureChange)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Location = New System.Drawing.Point(395, 12)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(156, 230)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 17
        Me.GroupPanel3.Text = "BELL TYPE"
        '
        'rbSchoolDis
        '
        Me.rbSchoolDis.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.rbSchoolDis.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rbSchoolDis.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.rbSchoolDis.ForeColor = System.Drawing.Color.Black
        Me.rbSchoolDis.Location = New System.Drawing.Point(3, 73)
        Me.rbSchoolDis.Name = "rbSchoolDis"
        Me.rbSchoolDis.Size = New System.Drawing.Size(144, 23)
        Me.rbSchoolDis.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.rbSchoolDis.TabIndex = 17
        Me.rbSchoolDis.Text = "School Dismissal"
        '
        'rbBreak
        '
        Me.rbBreak.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.rbBreak.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rbBreak.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.rbBreak.ForeColor = System.Drawing.Color.Black
        Me.rbBreak.Location = New System.Drawing.Point(3, 44)
        Me.rbBreak.Name = "rbBreak"
        Me.rbBreak.Size = New System.Drawing.Size(144, 23)
        Me.rbBreak.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.rbBreak.TabIndex = 16
        Me.rbBreak.Text = "Breake"
        '
        'rbLectureChange
        '
        Me.rbLectureChange.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.rbLectureChange.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rbLectureChange.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.rbLectureChange.ForeColor = System.Drawing.Color.Black
        Me.rbLectureChange.Location = New System.Drawing.Point(3, 15)
        Me.rbLectureChange.Name = "rbLectureChange"
        Me.rbLectureChange.Size = New System.Drawing.Size(144, 23)
        Me.rbLectureChange.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.rbLectureChange.TabIndex = 15
        Me.rbLectureChange.Text = "Lecture Change"
        '
        'FrmAddNewBell
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 281)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAddNewBell"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Bell"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents bellTime As DevComponents.Editors.DateTimeAdv.TimeSelector
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents chkSun As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSat As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkFri As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkThu As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkWed As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkTue As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkMon As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents rbLectureChange As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents rbSchoolDis As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents rbBreak As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
