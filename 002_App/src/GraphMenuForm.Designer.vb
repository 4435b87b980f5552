<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraphMenuForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = _
          New System.ComponentModel.ComponentResourceManager( _
             GetType(GraphMenuForm))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Lnk0 = New System.Windows.Forms.LinkLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Lnk3 = New System.Windows.Forms.LinkLabel
        Me.Lnk2 = New System.Windows.Forms.LinkLabel
        Me.Lnk1 = New System.Windows.Forms.LinkLabel
        Me.LblRecentFiles = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RdoLineGraph = New System.Windows.Forms.RadioButton
        Me.RdoBarGraph = New System.Windows.Forms.RadioButton
        Me.RdoPieGraph = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.GrpBoxLineBarOrPie = New System.Windows.Forms.GroupBox
        Me.RdoCalender = New System.Windows.Forms.RadioButton
        Me.GrpBoxDatesOrNums = New System.Windows.Forms.GroupBox
        Me.RdoNumsGraph = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.BtnCreateNewGraph = New System.Windows.Forms.Button
        Me.RdoStackGraph = New System.Windows.Forms.RadioButton
        Me.RdoSeriesGraph = New System.Windows.Forms.RadioButton
        Me.RdoAreaGraph = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.BtnImport = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GrpBoxLineBarOrPie.SuspendLayout()
        Me.GrpBoxDatesOrNums.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button1.AccessibleName = Nothing
        Me.Button1.Location = New System.Drawing.Point(136, 456)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 24)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Close"
        '
        'Label1
        '
        Me.Label1.AccessibleName = Nothing
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Why" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Use ?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AccessibleName = Nothing
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(56, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 32)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "This application easily creates excellent graphs.  Hmep"
        '
        'Lnk0
        '
        Me.Lnk0.AccessibleName = Nothing
        Me.Lnk0.ForeColor = System.Drawing.Color.Blue
        Me.Lnk0.LinkArea = New System.Windows.Forms.LinkArea(0, 30)
        Me.Lnk0.Location = New System.Drawing.Point(8, 56)
        Me.Lnk0.Name = "Lnk0"
        Me.Lnk0.Size = New System.Drawing.Size(264, 32)
        Me.Lnk0.TabIndex = 12
        Me.Lnk0.TabStop = True
        Me.Lnk0.Text = "Bar Chart - The number of days the Vietnam War took"
        '
        'Label5
        '
        Me.Label5.AccessibleName = Nothing
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Location = New System.Drawing.Point(8, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(264, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Compare the Websites"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "myHelpFile.chm"
        '
        'Lnk3
        '
        Me.Lnk3.AccessibleName = Nothing
        Me.Lnk3.ForeColor = System.Drawing.Color.Blue
        Me.Lnk3.LinkArea = New System.Windows.Forms.LinkArea(0, 28)
        Me.Lnk3.Location = New System.Drawing.Point(8, 182)
        Me.Lnk3.Name = "Lnk3"
        Me.Lnk3.Size = New System.Drawing.Size(264, 16)
        Me.Lnk3.TabIndex = 37
        Me.Lnk3.TabStop = True
        Me.Lnk3.Text = "Traffic.xml"
        '
        'Lnk2
        '
        Me.Lnk2.AccessibleName = Nothing
        Me.Lnk2.ForeColor = System.Drawing.Color.Blue
        Me.Lnk2.LinkArea = New System.Windows.Forms.LinkArea(0, 30)
        Me.Lnk2.Location = New System.Drawing.Point(8, 146)
        Me.Lnk2.Name = "Lnk2"
        Me.Lnk2.Size = New System.Drawing.Size(264, 32)
        Me.Lnk2.TabIndex = 36
        Me.Lnk2.TabStop = True
        Me.Lnk2.Text = "Web Graph Cookbook.xml simple Line among web sites"
        '
        'Lnk1
        '
        Me.Lnk1.AccessibleName = Nothing
        Me.Lnk1.ForeColor = System.Drawing.Color.Blue
        Me.Lnk1.LinkArea = New System.Windows.Forms.LinkArea(0, 28)
        Me.Lnk1.Location = New System.Drawing.Point(8, 92)
        Me.Lnk1.Name = "Lnk1"
        Me.Lnk1.Size = New System.Drawing.Size(264, 32)
        Me.Lnk1.TabIndex = 35
        Me.Lnk1.TabStop = True
        Me.Lnk1.Text = "Demo - Reads Sales Figures, compares them and Mana" + _
            "ges Employees"
        '
        'LblRecentFiles
        '
        Me.LblRecentFiles.AccessibleName = Nothing
        Me.LblRecentFiles.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblRecentFiles.Location = New System.Drawing.Point(8, 240)
        Me.LblRecentFiles.Name = "LblRecentFiles"
        Me.LblRecentFiles.Size = New System.Drawing.Size(264, 16)
        Me.LblRecentFiles.TabIndex = 34
        Me.LblRecentFiles.Text = "Recently used Files"
        '
        'Label2
        '
        Me.Label2.AccessibleName = Nothing
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(8, 210)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Open" + Global.Microsoft.VisualBasic.ChrW(13) + Global.Microsoft.VisualBasic.ChrW(10) + "Existing"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleName = Nothing
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GrpBoxLineBarOrPie)
        Me.GroupBox2.Controls.Add(Me.GrpBoxDatesOrNums)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 168)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleName = Nothing
        Me.GroupBox3.Controls.Add(Me.RdoLineGraph)
        Me.GroupBox3.Controls.Add(Me.RdoBarGraph)
        Me.GroupBox3.Controls.Add(Me.RdoPieGraph)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(72, 88)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'RdoLineGraph
        '
        Me.RdoLineGraph.AccessibleName = Nothing
        Me.RdoLineGraph.Checked = True
        Me.RdoLineGraph.Location = New System.Drawing.Point(14, 32)
        Me.RdoLineGraph.Name = "RdoLineGraph"
        Me.RdoLineGraph.Size = New System.Drawing.Size(56, 17)
        Me.RdoLineGraph.TabIndex = 4
        Me.RdoLineGraph.TabStop = True
        Me.RdoLineGraph.Text = "Line"
        '
        'RdoBarGraph
        '
        Me.RdoBarGraph.AccessibleName = Nothing
        Me.RdoBarGraph.Location = New System.Drawing.Point(14, 64)
        Me.RdoBarGraph.Name = "RdoBarGraph"
        Me.RdoBarGraph.Size = New System.Drawing.Size(48, 16)
        Me.RdoBarGraph.TabIndex = 3
        Me.RdoBarGraph.Text = "Bar"
        '
        'RdoPieGraph
        '
        Me.RdoPieGraph.AccessibleName = Nothing
        Me.RdoPieGraph.Location = New System.Drawing.Point(14, 48)
        Me.RdoPieGraph.Name = "RdoPieGraph"
        Me.RdoPieGraph.Size = New System.Drawing.Size(48, 16)
        Me.RdoPieGraph.TabIndex = 2
        Me.RdoPieGraph.Text = "Pie"
        '
        'Label4
        '
        Me.Label4.AccessibleName = Nothing
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Graph"
        '
        'GrpBoxLineBarOrPie
        '
        Me.GrpBoxLineBarOrPie.AccessibleName = Nothing
        Me.GrpBoxLineBarOrPie.Controls.Add(Me.RdoCalender)
        Me.GrpBoxLineBarOrPie.Enabled = False
        Me.GrpBoxLineBarOrPie.Location = New System.Drawing.Point(88, 16)
        Me.GrpBoxLineBarOrPie.Name = "GrpBoxLineBarOrPie"
        Me.GrpBoxLineBarOrPie.Size = New System.Drawing.Size(176, 64)
        Me.GrpBoxLineBarOrPie.TabIndex = 10
        Me.GrpBoxLineBarOrPie.TabStop = False
        '
        'RdoCalender
        '
        Me.RdoCalender.AccessibleName = Nothing
        Me.RdoCalender.Checked = True
        Me.RdoCalender.Location = New System.Drawing.Point(8, 16)
        Me.RdoCalender.Name = "RdoCalender"
        Me.RdoCalender.Size = New System.Drawing.Size(56, 40)
        Me.RdoCalender.TabIndex = 1
        Me.RdoCalender.TabStop = True
        Me.RdoCalender.Text = "Calendar "
        '
        'GrpBoxDatesOrNums
        '
        Me.GrpBoxDatesOrNums.AccessibleName = Nothing
        Me.GrpBoxLineBarOrPie.Controls.Add(Me.RdoNumsGraph)
        Me.GrpBoxDatesOrNums.Enabled = False
        Me.GrpBoxDatesOrNums.Location = New System.Drawing.Point(88, 16)
        Me.GrpBoxDatesOrNums.Name = "GrpBoxDatesOrNums"
        Me.GrpBoxDatesOrNums.Size = New System.Drawing.Size(176, 64)
        Me.GrpBoxDatesOrNums.TabIndex = 9
        Me.GrpBoxDatesOrNums.TabStop = False
        '
        'RdoNumsGraph
        '
        Me.RdoNumsGraph.AccessibleName = Nothing
        Me.RdoNumsGraph.Location = New System.Drawing.Point(88, 16)
        Me.RdoNumsGraph.Name = "RdoNumsGraph"
        Me.RdoNumsGraph.Size = New System.Drawing.Size(72, 40)
        Me.RdoNumsGraph.TabIndex = 0
        Me.RdoNumsGraph.Text = "Numerical "
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleName = Nothing
        Me.GroupBox4.Controls.Add(Me.BtnCreateNewGraph)
        Me.GroupBox4.Controls.Add(Me.RdoStackGraph)
        Me.GroupBox4.Controls.Add(Me.RdoSeriesGraph)
        Me.GroupBox4.Controls.Add(Me.RdoAreaGraph)
        Me.GroupBox4.Location = New System.Drawing.Point(88, 80)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(176, 80)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        '
        'BtnCreateNewGraph
        '
        Me.BtnCreateNewGraph.AccessibleName = Nothing
        Me.BtnCreateNewGraph.Location = New System.Drawing.Point(72, 32)
        Me.BtnCreateNewGraph.Name = "BtnCreateNewGraph"
        Me.BtnCreateNewGraph.Size = New System.Drawing.Size(96, 24)
        Me.BtnCreateNewGraph.TabIndex = 1
        Me.BtnCreateNewGraph.Text = "New Graph"
        '
        'RdoStackGraph
        '
        Me.RdoStackGraph.AccessibleName = Nothing
        Me.RdoStackGraph.Enabled = False
        Me.RdoStackGraph.Location = New System.Drawing.Point(8, 56)
        Me.RdoStackGraph.Name = "RdoStackGraph"
        Me.RdoStackGraph.Size = New System.Drawing.Size(56, 16)
        Me.RdoStackGraph.TabIndex = 3
        Me.RdoStackGraph.Text = "Stack"
        '
        'RdoSeriesGraph
        '
        Me.RdoSeriesGraph.AccessibleName = Nothing
        Me.RdoSeriesGraph.Location = New System.Drawing.Point(8, 16)
        Me.RdoSeriesGraph.Name = "RdoSeriesGraph"
        Me.RdoSeriesGraph.Size = New System.Drawing.Size(56, 16)
        Me.RdoSeriesGraph.TabIndex = 1
        Me.RdoSeriesGraph.Text = "Series"
        '
        'RdoAreaGraph
        '
        Me.RdoAreaGraph.AccessibleName = Nothing
        Me.RdoAreaGraph.Location = New System.Drawing.Point(8, 36)
        Me.RdoAreaGraph.Name = "RdoAreaGraph"
        Me.RdoAreaGraph.Size = New System.Drawing.Size(56, 16)
        Me.RdoAreaGraph.TabIndex = 2
        Me.RdoAreaGraph.Text = "Area"
        '
        'Button2
        '
        Me.Button2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Button2.AccessibleName = Nothing
        Me.Button2.Location = New System.Drawing.Point(8, 456)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 24)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "Help"
        '
        'BtnImport
        '
        Me.BtnImport.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnImport.AccessibleName = Nothing
        Me.BtnImport.Location = New System.Drawing.Point(72, 212)
        Me.BtnImport.Name = "BtnImport"
        Me.BtnImport.Size = New System.Drawing.Size(96, 23)
        Me.BtnImport.TabIndex = 45
        Me.BtnImport.Text = "Open File..."
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleName = Nothing
        Me.GroupBox1.Controls.Add(Me.BtnImport)
        Me.GroupBox1.Controls.Add(Me.Lnk3)
        Me.GroupBox1.Controls.Add(Me.Lnk2)
        Me.GroupBox1.Controls.Add(Me.LblRecentFiles)
        Me.GroupBox1.Controls.Add(Me.Lnk1)
        Me.GroupBox1.Controls.Add(Me.Lnk0)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 264)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        '
        'GraphMenuForm
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AccessibleName = Nothing
        Me.Location = New System.Drawing.Point(0, 12)
        Me.Size = New System.Drawing.Size(304, 512)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Text = "Getting Started"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GrpBoxLineBarOrPie.ResumeLayout(False)
        Me.GrpBoxDatesOrNums.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#Region "user Fields"
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lnk0 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Lnk3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lnk2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Lnk1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LblRecentFiles As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RdoLineGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoBarGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoPieGraph As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GrpBoxLineBarOrPie As System.Windows.Forms.GroupBox
    Friend WithEvents RdoCalender As System.Windows.Forms.RadioButton
    Friend WithEvents GrpBoxDatesOrNums As System.Windows.Forms.GroupBox
    Friend WithEvents RdoNumsGraph As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnCreateNewGraph As System.Windows.Forms.Button
    Friend WithEvents RdoStackGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoSeriesGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoAreaGraph As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtnImport As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

#End Region

End Class
