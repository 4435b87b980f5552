<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraphTypeForm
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
        Me.OkButton = New System.Windows.Forms.Button()
        Me.DateOrNumberGroupBox = New System.Windows.Forms.GroupBox()
        Me.NumberValuesRadio = New System.Windows.Forms.RadioButton()
        Me.CalendarRadio = New System.Windows.Forms.RadioButton()
        Me.GraphTypeGroupBox = New System.Windows.Forms.GroupBox()
        Me.LineRadio = New System.Windows.Forms.RadioButton()
        Me.BarRadio = New System.Windows.Forms.RadioButton()
        Me.PieRadio = New System.Windows.Forms.RadioButton()
        Me.AreaRadio = New System.Windows.Forms.RadioButton()
        Me.StackRadio = New System.Windows.Forms.RadioButton()
        Me.SeriesRadio = New System.Windows.Forms.RadioButton()
        Me.DateOrNumberGroupBox.SuspendLayout()
        Me.GraphTypeGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(100, 284)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(123, 23)
        Me.OkButton.TabIndex = 6
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'DateOrNumberGroupBox
        '
        Me.DateOrNumberGroupBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DateOrNumberGroupBox.Controls.Add(Me.NumberValuesRadio)
        Me.DateOrNumberGroupBox.Controls.Add(Me.CalendarRadio)
        Me.DateOrNumberGroupBox.Location = New System.Drawing.Point(70, 12)
        Me.DateOrNumberGroupBox.Name = "DateOrNumberGroupBox"
        Me.DateOrNumberGroupBox.Size = New System.Drawing.Size(186, 100)
        Me.DateOrNumberGroupBox.TabIndex = 7
        Me.DateOrNumberGroupBox.TabStop = False
        Me.DateOrNumberGroupBox.Text = "Date or values"
        '
        'NumberValuesRadio
        '
        Me.NumberValuesRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NumberValuesRadio.Location = New System.Drawing.Point(19, 19)
        Me.NumberValuesRadio.Name = "NumberValuesRadio"
        Me.NumberValuesRadio.Size = New System.Drawing.Size(161, 35)
        Me.NumberValuesRadio.TabIndex = 1
        Me.NumberValuesRadio.TabStop = True
        Me.NumberValuesRadio.Text = "Numeric values graph"
        Me.NumberValuesRadio.UseVisualStyleBackColor = True
        '
        'CalendarRadio
        '
        Me.CalendarRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CalendarRadio.Location = New System.Drawing.Point(19, 60)
        Me.CalendarRadio.Name = "CalendarRadio"
        Me.CalendarRadio.Size = New System.Drawing.Size(161, 35)
        Me.CalendarRadio.TabIndex = 0
        Me.CalendarRadio.TabStop = True
        Me.CalendarRadio.Text = "Dates graph"
        Me.CalendarRadio.UseVisualStyleBackColor = True
        '
        'GraphTypeGroupBox
        '
        Me.GraphTypeGroupBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GraphTypeGroupBox.Controls.Add(Me.LineRadio)
        Me.GraphTypeGroupBox.Controls.Add(Me.BarRadio)
        Me.GraphTypeGroupBox.Controls.Add(Me.PieRadio)
        Me.GraphTypeGroupBox.Controls.Add(Me.AreaRadio)
        Me.GraphTypeGroupBox.Controls.Add(Me.StackRadio)
        Me.GraphTypeGroupBox.Controls.Add(Me.SeriesRadio)
        Me.GraphTypeGroupBox.Location = New System.Drawing.Point(70, 118)
        Me.GraphTypeGroupBox.Name = "GraphTypeGroupBox"
        Me.GraphTypeGroupBox.Size = New System.Drawing.Size(186, 160)
        Me.GraphTypeGroupBox.TabIndex = 8
        Me.GraphTypeGroupBox.TabStop = False
        Me.GraphTypeGroupBox.Text = "Graph mode"
        '
        'LineRadio
        '
        Me.LineRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LineRadio.Location = New System.Drawing.Point(19, 19)
        Me.LineRadio.Name = "LineRadio"
        Me.LineRadio.Size = New System.Drawing.Size(161, 17)
        Me.LineRadio.TabIndex = 1
        Me.LineRadio.Text = "Line graph"
        Me.LineRadio.UseVisualStyleBackColor = True
        '
        'BarRadio
        '
        Me.BarRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BarRadio.Location = New System.Drawing.Point(19, 42)
        Me.BarRadio.Name = "BarRadio"
        Me.BarRadio.Size = New System.Drawing.Size(153, 17)
        Me.BarRadio.TabIndex = 0
        Me.BarRadio.Text = "Bar graph"
        Me.BarRadio.UseVisualStyleBackColor = True
        '
        'PieRadio
        '
        Me.PieRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PieRadio.Location = New System.Drawing.Point(19, 65)
        Me.PieRadio.Name = "PieRadio"
        Me.PieRadio.Size = New System.Drawing.Size(161, 17)
        Me.PieRadio.TabIndex = 1
        Me.PieRadio.Text = "Pie graph"
        Me.PieRadio.UseVisualStyleBackColor = True
        '
        'AreaRadio
        '
        Me.AreaRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AreaRadio.Location = New System.Drawing.Point(19, 88)
        Me.AreaRadio.Name = "AreaRadio"
        Me.AreaRadio.Size = New System.Drawing.Size(161, 17)
        Me.AreaRadio.TabIndex = 0
        Me.AreaRadio.Text = "Filled area graph"
        Me.AreaRadio.UseVisualStyleBackColor = True
        '
        'StackRadio
        '
        Me.StackRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StackRadio.Location = New System.Drawing.Point(19, 111)
        Me.StackRadio.Name = "StackRadio"
        Me.StackRadio.Size = New System.Drawing.Size(161, 17)
        Me.StackRadio.TabIndex = 1
        Me.StackRadio.Text = "Stack graph"
        Me.StackRadio.UseVisualStyleBackColor = True
        '
        'SeriesRadio
        '
        Me.SeriesRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SeriesRadio.Location = New System.Drawing.Point(19, 134)
        Me.SeriesRadio.Name = "SeriesRadio"
        Me.SeriesRadio.Size = New System.Drawing.Size(153, 17)
        Me.SeriesRadio.TabIndex = 0
        Me.SeriesRadio.Text = "Series graph"
        Me.SeriesRadio.UseVisualStyleBackColor = True
        '
        'GraphTypeForm
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(322, 317)
        Me.Controls.Add(Me.GraphTypeGroupBox)
        Me.Controls.Add(Me.DateOrNumberGroupBox)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Text = "Graph type"
        Me.DateOrNumberGroupBox.ResumeLayout(False)
        Me.GraphTypeGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents DateOrNumberGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NumberValuesRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CalendarRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GraphTypeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LineRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BarRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PieRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AreaRadio As System.Windows.Forms.RadioButton
    Friend WithEvents StackRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SeriesRadio As System.Windows.Forms.RadioButton

End Class
