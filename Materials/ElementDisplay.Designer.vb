Namespace Materials
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ElementDisplay
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TopText = New System.Windows.Forms.Label()
        Me.CenterText = New System.Windows.Forms.Label()
        Me.BottomText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TopText
        '
        Me.TopText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopText.Location = New System.Drawing.Point(0, 0)
        Me.TopText.Name = "TopText"
        Me.TopText.Size = New System.Drawing.Size(48, 12)
        Me.TopText.TabIndex = 0
        Me.TopText.Text = "000.000"
        Me.TopText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CenterText
        '
        Me.CenterText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CenterText.Location = New System.Drawing.Point(0, 12)
        Me.CenterText.Name = "CenterText"
        Me.CenterText.Size = New System.Drawing.Size(48, 24)
        Me.CenterText.TabIndex = 1
        Me.CenterText.Text = "XX"
        Me.CenterText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BottomText
        '
        Me.BottomText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottomText.Location = New System.Drawing.Point(0, 34)
        Me.BottomText.Name = "BottomText"
        Me.BottomText.Size = New System.Drawing.Size(48, 12)
        Me.BottomText.TabIndex = 2
        Me.BottomText.Text = "000.000"
        Me.BottomText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ElementDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.BottomText)
        Me.Controls.Add(Me.CenterText)
        Me.Controls.Add(Me.TopText)
        Me.Name = "ElementDisplay"
        Me.Size = New System.Drawing.Size(48, 48)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TopText As System.Windows.Forms.Label
    Friend WithEvents CenterText As System.Windows.Forms.Label
    Friend WithEvents BottomText As System.Windows.Forms.Label
End Class
End Namespace
