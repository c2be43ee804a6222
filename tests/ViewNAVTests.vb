Imports smartagents

Public Class ViewNAVTests

    <Fact>
    Public Sub WithoutAnInternetConnectionTheFormSaysSo()
        Run(Sub()
                Dim form As New frmViewNAV
                form.Show()
                ' This expects a machine with no connection: opening the form then shows exactly
                ' this one message box and no other.
                Assert.Equal({"Internet connection is not available. Please check the connection."}, Boxes)
                form.Dispose()
            End Sub)
    End Sub
End Class
