<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStyle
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPointStyle = New System.Windows.Forms.TabPage()
        Me.TabLineStyle = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.bttnLineStyleCancel = New System.Windows.Forms.Button()
        Me.bttnLineStyleOk = New System.Windows.Forms.Button()
        Me.bttnLineThickness = New System.Windows.Forms.Button()
        Me.bttnLineColor = New System.Windows.Forms.Button()
        Me.bttnLineType = New System.Windows.Forms.Button()
        Me.TabPolygonStyle = New System.Windows.Forms.TabPage()
        Me.pbFillColor = New System.Windows.Forms.PictureBox()
        Me.pbBorderColor = New System.Windows.Forms.PictureBox()
        Me.bttnCancel = New System.Windows.Forms.Button()
        Me.bttnOk = New System.Windows.Forms.Button()
        Me.bttnFillColor = New System.Windows.Forms.Button()
        Me.bttnBorderColor = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabLineStyle.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPolygonStyle.SuspendLayout()
        CType(Me.pbFillColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBorderColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPointStyle)
        Me.TabControl1.Controls.Add(Me.TabLineStyle)
        Me.TabControl1.Controls.Add(Me.TabPolygonStyle)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(309, 243)
        Me.TabControl1.TabIndex = 0
        '
        'TabPointStyle
        '
        Me.TabPointStyle.Location = New System.Drawing.Point(4, 22)
        Me.TabPointStyle.Name = "TabPointStyle"
        Me.TabPointStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPointStyle.Size = New System.Drawing.Size(301, 217)
        Me.TabPointStyle.TabIndex = 0
        Me.TabPointStyle.Text = "Point style"
        Me.TabPointStyle.UseVisualStyleBackColor = True
        '
        'TabLineStyle
        '
        Me.TabLineStyle.Controls.Add(Me.ComboBox1)
        Me.TabLineStyle.Controls.Add(Me.TrackBar1)
        Me.TabLineStyle.Controls.Add(Me.PictureBox1)
        Me.TabLineStyle.Controls.Add(Me.bttnLineStyleCancel)
        Me.TabLineStyle.Controls.Add(Me.bttnLineStyleOk)
        Me.TabLineStyle.Controls.Add(Me.bttnLineThickness)
        Me.TabLineStyle.Controls.Add(Me.bttnLineColor)
        Me.TabLineStyle.Controls.Add(Me.bttnLineType)
        Me.TabLineStyle.Location = New System.Drawing.Point(4, 22)
        Me.TabLineStyle.Name = "TabLineStyle"
        Me.TabLineStyle.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLineStyle.Size = New System.Drawing.Size(301, 217)
        Me.TabLineStyle.TabIndex = 1
        Me.TabLineStyle.Text = "Line style"
        Me.TabLineStyle.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(120, 114)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(158, 21)
        Me.ComboBox1.TabIndex = 10
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(120, 35)
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(158, 45)
        Me.TrackBar1.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(120, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(158, 21)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'bttnLineStyleCancel
        '
        Me.bttnLineStyleCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bttnLineStyleCancel.Location = New System.Drawing.Point(15, 186)
        Me.bttnLineStyleCancel.Name = "bttnLineStyleCancel"
        Me.bttnLineStyleCancel.Size = New System.Drawing.Size(75, 23)
        Me.bttnLineStyleCancel.TabIndex = 5
        Me.bttnLineStyleCancel.Text = "Cancel"
        Me.bttnLineStyleCancel.UseVisualStyleBackColor = True
        '
        'bttnLineStyleOk
        '
        Me.bttnLineStyleOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bttnLineStyleOk.Location = New System.Drawing.Point(218, 186)
        Me.bttnLineStyleOk.Name = "bttnLineStyleOk"
        Me.bttnLineStyleOk.Size = New System.Drawing.Size(75, 23)
        Me.bttnLineStyleOk.TabIndex = 7
        Me.bttnLineStyleOk.Text = "OK"
        Me.bttnLineStyleOk.UseVisualStyleBackColor = True
        '
        'bttnLineThickness
        '
        Me.bttnLineThickness.Location = New System.Drawing.Point(6, 57)
        Me.bttnLineThickness.Name = "bttnLineThickness"
        Me.bttnLineThickness.Size = New System.Drawing.Size(84, 23)
        Me.bttnLineThickness.TabIndex = 6
        Me.bttnLineThickness.Text = "Line thickness"
        Me.bttnLineThickness.UseVisualStyleBackColor = True
        '
        'bttnLineColor
        '
        Me.bttnLineColor.Location = New System.Drawing.Point(6, 6)
        Me.bttnLineColor.Name = "bttnLineColor"
        Me.bttnLineColor.Size = New System.Drawing.Size(84, 23)
        Me.bttnLineColor.TabIndex = 4
        Me.bttnLineColor.Text = "Line color"
        Me.bttnLineColor.UseVisualStyleBackColor = True
        '
        'bttnLineType
        '
        Me.bttnLineType.Location = New System.Drawing.Point(6, 112)
        Me.bttnLineType.Name = "bttnLineType"
        Me.bttnLineType.Size = New System.Drawing.Size(84, 23)
        Me.bttnLineType.TabIndex = 3
        Me.bttnLineType.Text = "Line type"
        Me.bttnLineType.UseVisualStyleBackColor = True
        '
        'TabPolygonStyle
        '
        Me.TabPolygonStyle.Controls.Add(Me.pbFillColor)
        Me.TabPolygonStyle.Controls.Add(Me.pbBorderColor)
        Me.TabPolygonStyle.Controls.Add(Me.bttnCancel)
        Me.TabPolygonStyle.Controls.Add(Me.bttnOk)
        Me.TabPolygonStyle.Controls.Add(Me.bttnFillColor)
        Me.TabPolygonStyle.Controls.Add(Me.bttnBorderColor)
        Me.TabPolygonStyle.Location = New System.Drawing.Point(4, 22)
        Me.TabPolygonStyle.Name = "TabPolygonStyle"
        Me.TabPolygonStyle.Size = New System.Drawing.Size(301, 217)
        Me.TabPolygonStyle.TabIndex = 2
        Me.TabPolygonStyle.Text = "Polygon style"
        Me.TabPolygonStyle.UseVisualStyleBackColor = True
        '
        'pbFillColor
        '
        Me.pbFillColor.Location = New System.Drawing.Point(121, 58)
        Me.pbFillColor.Name = "pbFillColor"
        Me.pbFillColor.Size = New System.Drawing.Size(158, 21)
        Me.pbFillColor.TabIndex = 14
        Me.pbFillColor.TabStop = False
        '
        'pbBorderColor
        '
        Me.pbBorderColor.Location = New System.Drawing.Point(121, 9)
        Me.pbBorderColor.Name = "pbBorderColor"
        Me.pbBorderColor.Size = New System.Drawing.Size(158, 21)
        Me.pbBorderColor.TabIndex = 13
        Me.pbBorderColor.TabStop = False
        '
        'bttnCancel
        '
        Me.bttnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bttnCancel.Location = New System.Drawing.Point(16, 187)
        Me.bttnCancel.Name = "bttnCancel"
        Me.bttnCancel.Size = New System.Drawing.Size(75, 23)
        Me.bttnCancel.TabIndex = 10
        Me.bttnCancel.Text = "Cancel"
        Me.bttnCancel.UseVisualStyleBackColor = True
        '
        'bttnOk
        '
        Me.bttnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bttnOk.Location = New System.Drawing.Point(219, 187)
        Me.bttnOk.Name = "bttnOk"
        Me.bttnOk.Size = New System.Drawing.Size(75, 23)
        Me.bttnOk.TabIndex = 12
        Me.bttnOk.Text = "OK"
        Me.bttnOk.UseVisualStyleBackColor = True
        '
        'bttnFillColor
        '
        Me.bttnFillColor.Location = New System.Drawing.Point(7, 58)
        Me.bttnFillColor.Name = "bttnFillColor"
        Me.bttnFillColor.Size = New System.Drawing.Size(84, 23)
        Me.bttnFillColor.TabIndex = 11
        Me.bttnFillColor.Text = "Fill color"
        Me.bttnFillColor.UseVisualStyleBackColor = True
        '
        'bttnBorderColor
        '
        Me.bttnBorderColor.Location = New System.Drawing.Point(7, 7)
        Me.bttnBorderColor.Name = "bttnBorderColor"
        Me.bttnBorderColor.Size = New System.Drawing.Size(84, 23)
        Me.bttnBorderColor.TabIndex = 9
        Me.bttnBorderColor.Text = "Border color"
        Me.bttnBorderColor.UseVisualStyleBackColor = True
        '
        'frmStyle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 243)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmStyle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Style"
        Me.TabControl1.ResumeLayout(False)
        Me.TabLineStyle.ResumeLayout(False)
        Me.TabLineStyle.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPolygonStyle.ResumeLayout(False)
        CType(Me.pbFillColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBorderColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPointStyle As System.Windows.Forms.TabPage
    Friend WithEvents TabLineStyle As System.Windows.Forms.TabPage
    Friend WithEvents TabPolygonStyle As System.Windows.Forms.TabPage
    Friend WithEvents bttnLineStyleCancel As System.Windows.Forms.Button
    Friend WithEvents bttnLineStyleOk As System.Windows.Forms.Button
    Friend WithEvents bttnLineThickness As System.Windows.Forms.Button
    Friend WithEvents bttnLineColor As System.Windows.Forms.Button
    Friend WithEvents bttnLineType As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbFillColor As System.Windows.Forms.PictureBox
    Friend WithEvents pbBorderColor As System.Windows.Forms.PictureBox
    Friend WithEvents bttnCancel As System.Windows.Forms.Button
    Friend WithEvents bttnOk As System.Windows.Forms.Button
    Friend WithEvents bttnFillColor As System.Windows.Forms.Button
    Friend WithEvents bttnBorderColor As System.Windows.Forms.Button
End Class
