<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.lstLayers = New System.Windows.Forms.ListBox()
        Me.bttnAddLayer = New System.Windows.Forms.Button()
        Me.bttnStyle = New System.Windows.Forms.Button()
        Me.mapBox1 = New SharpMap.Forms.MapBox()
        Me.SuspendLayout()
        '
        'lstLayers
        '
        Me.lstLayers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstLayers.FormattingEnabled = True
        Me.lstLayers.Location = New System.Drawing.Point(12, 12)
        Me.lstLayers.Name = "lstLayers"
        Me.lstLayers.Size = New System.Drawing.Size(160, 329)
        Me.lstLayers.TabIndex = 0
        '
        'bttnAddLayer
        '
        Me.bttnAddLayer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bttnAddLayer.Location = New System.Drawing.Point(12, 356)
        Me.bttnAddLayer.Name = "bttnAddLayer"
        Me.bttnAddLayer.Size = New System.Drawing.Size(75, 23)
        Me.bttnAddLayer.TabIndex = 1
        Me.bttnAddLayer.Text = "Add layer"
        Me.bttnAddLayer.UseVisualStyleBackColor = True
        '
        'bttnStyle
        '
        Me.bttnStyle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bttnStyle.Location = New System.Drawing.Point(97, 356)
        Me.bttnStyle.Name = "bttnStyle"
        Me.bttnStyle.Size = New System.Drawing.Size(75, 23)
        Me.bttnStyle.TabIndex = 2
        Me.bttnStyle.Text = "Style"
        Me.bttnStyle.UseVisualStyleBackColor = True
        '
        'mapBox1
        '
        Me.mapBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mapBox1.BackColor = System.Drawing.Color.White
        Me.mapBox1.Location = New System.Drawing.Point(178, 12)
        Me.mapBox1.Name = "mapBox1"
        Me.mapBox1.Size = New System.Drawing.Size(450, 367)
        Me.mapBox1.TabIndex = 3
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 391)
        Me.Controls.Add(Me.mapBox1)
        Me.Controls.Add(Me.bttnStyle)
        Me.Controls.Add(Me.bttnAddLayer)
        Me.Controls.Add(Me.lstLayers)
        Me.Name = "Form1"
        Me.Text = "SharpMapDemo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstLayers As System.Windows.Forms.ListBox
    Friend WithEvents bttnAddLayer As System.Windows.Forms.Button
    Friend WithEvents bttnStyle As System.Windows.Forms.Button
    Friend WithEvents mapBox1 As SharpMap.Forms.MapBox
End Class
