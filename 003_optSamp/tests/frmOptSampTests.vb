''' <summary>
''' Clicks three option buttons and expects optGrp2 to clear optGrp1 but leave optOption3 checked,
''' so only the first two exclude each other.
''' </summary>
Public Class frmOptSampTests

    <Fact()>
    Public Sub GroupBoxOptionsExcludeEachOtherButNotOption3()
        Using form As New optSamp.frmOptSamp()
            form.Show()
            form.optGrp1.PerformClick()
            form.optOption3.PerformClick()
            form.optGrp2.PerformClick()

            Assert.False(form.optGrp1.Checked)
            Assert.True(form.optGrp2.Checked)
            Assert.True(form.optOption3.Checked)
        End Using
    End Sub

End Class
