Public Class frmOptSamp

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Code for the RadioButton Sample "

    ''' <summary>
    ''' Entry point; Application.Run blocks until this form is closed.
    ''' </summary>
    Shared Sub Main()
        Application.Run(New frmOptSamp())
    End Sub
#End Region

End Class
