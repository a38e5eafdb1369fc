''' <summary>
''' Loops over six embedded image resources and asserts each one's type is exactly Bitmap, failing
''' on any that loads as another type.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub EachImageIsABitmap()
        For Each image In {My.Resources.debug, My.Resources.lblogo, My.Resources.Save_6530,
                           My.Resources.SaveFileDialogControl_703, My.Resources.ScriptFile_452, My.Resources.ServiceStart_5723}
            Assert.IsType(Of Bitmap)(image)
        Next
    End Sub
End Class
