<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeroidicTableControl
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
        Me.PeriodicTable1 = New Materials.PeriodicTable()
        Me.SuspendLayout()
        '
        'PeriodicTable1
        '
        Me.PeriodicTable1.Location = New System.Drawing.Point(0, 0)
        Me.PeriodicTable1.Name = "PeriodicTable1"
        Me.PeriodicTable1.Size = New System.Drawing.Size(974, 513)
        Me.PeriodicTable1.TabIndex = 0
        '
        'PeroidicTableControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 513)
        Me.Controls.Add(Me.PeriodicTable1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PeroidicTableControl"
        Me.Text = "Peroidic Table Control Test"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PeriodicTable1 As Materials.PeriodicTable
End Class
