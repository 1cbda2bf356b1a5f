Partial Public Class frmDynCtrl
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtUID As System.Windows.Forms.TextBox
    Friend WithEvents cmdTxtAdd As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdTxtAdd = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdTxtAdd
        '
        Me.cmdTxtAdd.Location = New System.Drawing.Point(8, 64)
        Me.cmdTxtAdd.Name = "cmdTxtAdd"
        Me.cmdTxtAdd.Size = New System.Drawing.Size(112, 32)
        Me.cmdTxtAdd.TabIndex = 0
        Me.cmdTxtAdd.Text = "Add TextBox"
        '
        'frmDynCtrl
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 117)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdTxtAdd})
        Me.Name = "frmDynCtrl"
        Me.Text = "Dynamic Control Add Sample"
        Me.ResumeLayout(False)

    End Sub

End Class
