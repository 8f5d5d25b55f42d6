''' <summary>
''' Checks that the listed ProFileImage images, grouped by control and mouse state, come back
''' non-null and 16 x 16, and that they still do under a UI culture with no resources of its own.
''' </summary>
Public Class ProFileImageTests

    ' Each placeholder in src/Resources is a blank 16 x 16 image.
    Private Shared Sub AssertPlaceholders(ParamArray images() As Image)
        ' With no images passed the loop never runs, so the helper passes without checking
        ' anything.
        For Each img As Image In images
            ' Checking null first makes a missing image fail as an assertion, not as an exception
            ' when Size is read.
            Assert.NotNull(img)
            Assert.Equal(New Size(16, 16), img.Size)
        Next
    End Sub

    <Fact>
    Public Sub CustomButtonImages()
        AssertPlaceholders(ProFileImage.CustBtn_MouDisabled, ProFileImage.CustBtn_MouMouseDown,
                           ProFileImage.CustBtn_MouMouseOn, ProFileImage.CustBtn_MouNormal)
    End Sub

    <Fact>
    Public Sub DownButtonImages()
        AssertPlaceholders(ProFileImage.DownBtn_MouDisabled, ProFileImage.DownBtn_MouMouseDown,
                           ProFileImage.DownBtn_MouMouseOn, ProFileImage.DownBtn_MouNormal)
    End Sub

    <Fact>
    Public Sub UpButtonImages()
        AssertPlaceholders(ProFileImage.UpBtn_MouDisabled, ProFileImage.UpBtn_MouMouseDown,
                           ProFileImage.UpBtn_MouMouseOn, ProFileImage.UpBtn_MouNormal)
    End Sub

    <Fact>
    Public Sub ListViewStateImage()
        AssertPlaceholders(ProFileImage.ItemMenu_MouseOnImage)
    End Sub

    <Fact>
    Public Sub VerticalScrollBarImages()
        AssertPlaceholders(ProFileImage.vScrollBarEx1_UpArrowImage, ProFileImage.vScrollBarEx1_DownArrowImage,
                           ProFileImage.vScrollBarEx1_ThumbTopImage, ProFileImage.vScrollBarEx1_ThumbTopSpanImage,
                           ProFileImage.vScrollBarEx1_ThumbMiddleImage, ProFileImage.vScrollBarEx1_ThumbBottomSpanImage,
                           ProFileImage.vScrollBarEx1_ThumbBottomImage)
    End Sub

    <Fact>
    Public Sub CultureWithNoResourcesFallsBackToNeutral()
        ' The UI culture belongs to the thread, so it is saved here and restored in Finally even
        ' if an assertion fails.
        Dim saved As CultureInfo = Thread.CurrentThread.CurrentUICulture
        Try
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("fr-FR")
            AssertPlaceholders(ProFileImage.CustBtn_MouNormal, ProFileImage.vScrollBarEx1_ThumbMiddleImage)
        Finally
            Thread.CurrentThread.CurrentUICulture = saved
        End Try
    End Sub

End Class
