Imports System.Reflection
Imports DmsObjects
Imports Xunit

' A class of its own: the refused check calls Application.Exit, which ends the test host's later
' dialogs, so it runs in a test host of its own (test.sh runs each class apart).
<Collection("DmsServer")>
Public Class DmsObjectsLicenceTests
    Public Sub New(server As DmsServerFixture)
    End Sub

    ' The program's own login ends at the seat-licence check, which the stand-in refuses:
    ' "All licences in use", no login dialog.
    <Fact>
    Public Sub LoginEndsRefusedAtTheSeatLicenceCheck()
        Dim user As New User
        ' Login's own call of it; the test host has no entry assembly for Login's client-version line.
        Using dialogs = ModalDialogs.Handle(Sub(d) d.Close())
            Assert.False(CBool(GetType(User).GetMethod("LicenceAvailable", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(user, Nothing)))
            Assert.Single(dialogs.Seen)
        End Using
    End Sub
End Class
