' A form whose designer loads its pictures and icon through ComponentResourceManager, from the
' embedded dratenex.frmGraphical_history_per_hour.resources: created through its own constructor,
' it must come up with every picture and the icon its designer reads.
Imports System.Reflection

Public Class ResourceTests

    <Fact>
    Public Sub Form_created_with_the_pictures_and_icon_of_its_resources()
        Using frm As New Global.dratenex.frmGraphical_history_per_hour()
            For Each strPicture As String In {"picBackground", "picLogga", "picOverview", "picRefresh_in_progress", "picRefresh"}
                Dim pic = DirectCast(GetType(Global.dratenex.frmGraphical_history_per_hour).GetProperty(strPicture, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(frm), PictureBox)
                Assert.NotNull(pic.Image)
                Assert.Equal(New Size(1, 1), pic.Image.Size)
            Next
            ' The form's own icon is replaced by the one from the resources.
            Assert.Equal(New Size(1, 1), frm.IconOptions.Icon.Size)
        End Using
    End Sub

End Class
