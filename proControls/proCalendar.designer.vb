<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class proCalendar
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MyKalender = New System.Windows.Forms.MonthCalendar
        Me.SuspendLayout()
        '
        'MyKalender
        '
        Me.MyKalender.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.MyKalender.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MyKalender.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyKalender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyKalender.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.MyKalender.Location = New System.Drawing.Point(0, 0)
        Me.MyKalender.MaxSelectionCount = 1
        Me.MyKalender.Name = "MyKalender"
        Me.MyKalender.TabIndex = 1
        Me.MyKalender.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MyKalender.TitleForeColor = System.Drawing.Color.White
        '
        'proCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.MyKalender)
        Me.Name = "proCalendar"
        Me.Size = New System.Drawing.Size(186, 187)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MyKalender As System.Windows.Forms.MonthCalendar

End Class
