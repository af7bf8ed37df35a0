<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Me.PB_OkBt = New System.Windows.Forms.PictureBox()
        CType(Me.PB_OkBt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PB_OkBt
        '
        Me.PB_OkBt.BackColor = System.Drawing.Color.Transparent
        Me.PB_OkBt.BackgroundImage = Global.Strings_calculate.My.Resources.Resources.Ok1
        Me.PB_OkBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_OkBt.Location = New System.Drawing.Point(10, 395)
        Me.PB_OkBt.Name = "PB_OkBt"
        Me.PB_OkBt.Size = New System.Drawing.Size(190, 70)
        Me.PB_OkBt.TabIndex = 2
        Me.PB_OkBt.TabStop = False
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Strings_calculate.My.Resources.Resources.About
        Me.ClientSize = New System.Drawing.Size(800, 480)
        Me.Controls.Add(Me.PB_OkBt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        CType(Me.PB_OkBt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PB_OkBt As System.Windows.Forms.PictureBox
End Class
