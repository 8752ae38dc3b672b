' Clicks the document view's email-mode and full-screen buttons in turn, asserting each raises
' only its own event, in click order.
Imports mivaDor

Public Class DocumentViewTests

    <Fact>
    Public Sub EmailAndFullScreenButtonsRaiseTheirEvents()
        Dim view As New albevanDocumentView
        ' The list keeps names in firing order, so an extra or swapped event fails the assertion.
        Dim raised As New List(Of String)
        AddHandler view.onModeEmailClick, Sub() raised.Add("onModeEmailClick")
        AddHandler view.onMaximize, Sub() raised.Add("onMaximize")

        view.btnEmailMode.PerformClick()
        Assert.Equal({"onModeEmailClick"}, raised)
        view.btnFullScreen.PerformClick()
        Assert.Equal({"onModeEmailClick", "onMaximize"}, raised)
    End Sub

End Class
