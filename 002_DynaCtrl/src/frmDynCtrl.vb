' Form whose button click creates a text box at run time and adds it to the form's controls; Main
' starts the application with a new instance of the form.
Partial Public Class frmDynCtrl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Shared Sub Main()
        Application.Run(New frmDynCtrl())
    End Sub

    Private Sub cmdTxtAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTxtAdd.Click
        ' Each click builds a new TextBox and points the txtUID field at it.
        txtUID = New System.Windows.Forms.TextBox()

        ' Layout is suspended while the box is set up and added, and ResumeLayout(False) then
        ' resumes it without forcing an immediate layout pass.
        Me.SuspendLayout()
        '
        'txtUID
        '
        Me.txtUID.Location = New System.Drawing.Point(8, 16)
        Me.txtUID.Name = "txtUID"
        Me.txtUID.Size = New System.Drawing.Size(176, 19)
        Me.txtUID.TabIndex = 0
        Me.txtUID.Text = ""
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtUID})
        Me.ResumeLayout(False)


    End Sub

End Class
