''' <summary>
''' Presses cmdTxtAdd twice on a shown frmDynCtrl and checks that each press adds a new empty text
''' box at (8, 16), keeps the earlier one, and repoints txtUID to the newest.
''' </summary>
Public Class frmDynCtrlTests

    <Fact()>
    Public Sub EachPressAddsANewTextBox()
        Using form As New DynaCtrl.frmDynCtrl()
            form.Show()
            form.cmdTxtAdd.PerformClick()
            Dim first As TextBox = form.txtUID
            form.cmdTxtAdd.PerformClick()

            Assert.Equal(3, form.Controls.Count)
            ' Expected order is the button first, then the text boxes in the order they were
            ' created.
            Assert.Same(form.cmdTxtAdd, form.Controls(0))
            Assert.Same(first, form.Controls(1))
            Assert.Same(form.txtUID, form.Controls(2))
            Assert.Equal(New System.Drawing.Point(8, 16), form.txtUID.Location)
            Assert.Equal("", form.txtUID.Text)
        End Using
    End Sub

End Class
