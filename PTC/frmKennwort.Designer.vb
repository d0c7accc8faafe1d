<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKennwort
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKennwort))
        Me.TitelPanel = New System.Windows.Forms.Panel
        Me.btnPerson = New System.Windows.Forms.Button
        Me.lblÜberschrift = New System.Windows.Forms.Label
        Me.txtKennwort = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.btnAbbrechen = New System.Windows.Forms.Button
        Me.TitelPanel.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitelPanel
        '
        Me.TitelPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TitelPanel.Controls.Add(Me.btnPerson)
        Me.TitelPanel.Controls.Add(Me.lblÜberschrift)
        Me.TitelPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitelPanel.Location = New System.Drawing.Point(0, 0)
        Me.TitelPanel.Name = "TitelPanel"
        Me.TitelPanel.Size = New System.Drawing.Size(231, 51)
        Me.TitelPanel.TabIndex = 0
        '
        'btnPerson
        '
        Me.btnPerson.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPerson.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPerson.FlatAppearance.BorderSize = 0
        Me.btnPerson.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPerson.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPerson.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPerson.Image = My.Resources.Resources.key1
        Me.btnPerson.Location = New System.Drawing.Point(0, 0)
        Me.btnPerson.Name = "btnPerson"
        Me.btnPerson.Size = New System.Drawing.Size(49, 48)
        Me.btnPerson.TabIndex = 17
        Me.btnPerson.UseVisualStyleBackColor = True
        '
        'lblÜberschrift
        '
        Me.lblÜberschrift.AutoSize = True
        Me.lblÜberschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblÜberschrift.ForeColor = System.Drawing.Color.White
        Me.lblÜberschrift.Location = New System.Drawing.Point(55, 10)
        Me.lblÜberschrift.Name = "lblÜberschrift"
        Me.lblÜberschrift.Size = New System.Drawing.Size(168, 24)
        Me.lblÜberschrift.TabIndex = 10
        Me.lblÜberschrift.Text = "Kennwortabfrage"
        '
        'txtKennwort
        '
        Me.txtKennwort.BackColor = System.Drawing.Color.White
        Me.txtKennwort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKennwort.Location = New System.Drawing.Point(11, 57)
        Me.txtKennwort.Name = "txtKennwort"
        Me.txtKennwort.Size = New System.Drawing.Size(212, 26)
        Me.txtKennwort.TabIndex = 1
        Me.txtKennwort.UseSystemPasswordChar = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(148, 92)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 26)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.btnAbbrechen)
        Me.ContentPanel.Controls.Add(Me.TitelPanel)
        Me.ContentPanel.Controls.Add(Me.txtKennwort)
        Me.ContentPanel.Controls.Add(Me.btnOK)
        Me.ContentPanel.Location = New System.Drawing.Point(4, 4)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(233, 129)
        Me.ContentPanel.TabIndex = 3
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbbrechen.Location = New System.Drawing.Point(11, 92)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(75, 26)
        Me.btnAbbrechen.TabIndex = 3
        Me.btnAbbrechen.Text = "Abbrechen"
        Me.btnAbbrechen.UseVisualStyleBackColor = True
        '
        'frmKennwort
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.CancelButton = Me.btnAbbrechen
        Me.ClientSize = New System.Drawing.Size(241, 137)
        Me.Controls.Add(Me.ContentPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKennwort"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTC Dokumentenschutz"
        Me.TopMost = True
        Me.TitelPanel.ResumeLayout(False)
        Me.TitelPanel.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblÜberschrift As System.Windows.Forms.Label
    Friend WithEvents btnPerson As System.Windows.Forms.Button
    Friend WithEvents txtKennwort As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
End Class
