Imports System.ComponentModel

Partial Class frmOptSamp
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
    Private components As System.ComponentModel.Container

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents optOption3 As System.Windows.Forms.RadioButton
    Friend WithEvents grpOption As System.Windows.Forms.GroupBox
    Friend WithEvents optGrp1 As System.Windows.Forms.RadioButton
    Private Sub InitializeComponent()
        Me.grpOption = New System.Windows.Forms.GroupBox
        Me.optGrp1 = New System.Windows.Forms.RadioButton
        Me.optGrp2 = New System.Windows.Forms.RadioButton
        Me.optOption3 = New System.Windows.Forms.RadioButton
        Me.grpOption.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpOption
        '
        Me.grpOption.Controls.AddRange(New System.Windows.Forms.Control() {Me.optGrp2, Me.optGrp1})
        Me.grpOption.Location = New System.Drawing.Point(16, 16)
        Me.grpOption.Name = "grpOption"
        Me.grpOption.Size = New System.Drawing.Size(240, 105)
        Me.grpOption.TabIndex = 0
        Me.grpOption.TabStop = False
        Me.grpOption.Text = "GroupBox1"
        '
        'optGrp1
        '
        Me.optGrp1.Location = New System.Drawing.Point(32, 32)
        Me.optGrp1.Name = "optGrp1"
        Me.optGrp1.Size = New System.Drawing.Size(144, 16)
        Me.optGrp1.TabIndex = 0
        Me.optGrp1.Text = "Option 1"
        '
        'optGrp2
        '
        Me.optGrp2.Location = New System.Drawing.Point(32, 64)
        Me.optGrp2.Name = "optGrp2"
        Me.optGrp2.Size = New System.Drawing.Size(144, 16)
        Me.optGrp2.TabIndex = 1
        Me.optGrp2.Text = "Option 2"
        '
        'optOption3
        '
        Me.optOption3.Location = New System.Drawing.Point(50, 176)
        Me.optOption3.Name = "optOption3"
        Me.optOption3.Size = New System.Drawing.Size(144, 16)
        Me.optOption3.TabIndex = 2
        Me.optOption3.Text = "Option 3"
        '
        'frmOptSamp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.optOption3, Me.grpOption})
        Me.Name = "Form1"
        Me.Text = "RadioButton Sample"
        Me.grpOption.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents optGrp2 As System.Windows.Forms.RadioButton

End Class
