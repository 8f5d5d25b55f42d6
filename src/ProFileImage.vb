Option Explicit On
Option Strict On

Imports System.Drawing
''' <summary>
''' Public front for the Friend My.Resources module, which code outside this assembly cannot reach.
''' Each property forwards to the generated lookup of the same name, so renaming an entry in the
''' resource file means renaming both.
''' </summary>
Public Class ProFileImage

#Region "Custom Button"

    ''' <summary>
    ''' The Custom Button Image When The Button Is Disabled
    ''' </summary>
    Shared ReadOnly Property CustBtn_MouDisabled() As Bitmap
        Get
            ' Members with no access modifier are Public in a class, so these button images are as
            ' visible as the scroll bar ones marked Public. The lookup runs on every read, uses
            ' My.Resources.Culture or the current UI culture when that is Nothing, and gives
            ' Nothing if the entry is missing from the resources.
            Return My.Resources.CustBtn_MouDisabled
        End Get
    End Property

    ''' <summary>
    ''' The Custom Button Image When The Mouse Button Get Down
    ''' </summary>
    Shared ReadOnly Property CustBtn_MouMouseDown() As Bitmap
        Get
            Return My.Resources.CustBtn_MouMouseDown
        End Get
    End Property

    ''' <summary>
    ''' The Custom Button Image When The Mouse Move On The Object
    ''' </summary>
    Shared ReadOnly Property CustBtn_MouMouseOn() As Bitmap
        Get
            Return My.Resources.CustBtn_MouMouseOn
        End Get
    End Property

    ''' <summary>
    ''' The Custom Button Image When The Mouse Dont Move On Object Or No Mouse Anything Happen
    ''' </summary>
    Shared ReadOnly Property CustBtn_MouNormal() As Bitmap
        Get
            Return My.Resources.CustBtn_MouNormal
        End Get
    End Property
#End Region

#Region "Down Button"

    ''' <summary>
    ''' The Down Button Image When The Button Is Disabled
    ''' </summary>
    Shared ReadOnly Property DownBtn_MouDisabled() As Bitmap
        Get
            Return My.Resources.DownBtn_MouDisabled
        End Get
    End Property

    ''' <summary>
    ''' The Down Button Image When The Mouse Button Get Down
    ''' </summary>
    Shared ReadOnly Property DownBtn_MouMouseDown() As Bitmap
        Get
            Return My.Resources.DownBtn_MouMouseDown
        End Get
    End Property

    ''' <summary>
    ''' The Down Button Image When The Mouse Move On The Object
    ''' </summary>
    Shared ReadOnly Property DownBtn_MouMouseOn() As Bitmap
        Get
            Return My.Resources.DownBtn_MouMouseOn
        End Get
    End Property

    ''' <summary>
    ''' The Down Button Image When The Mouse Dont Move On Object Or No Mouse Anything Happen
    ''' </summary>
    Shared ReadOnly Property DownBtn_MouNormal() As Bitmap
        Get
            Return My.Resources.DownBtn_MouNormal
        End Get
    End Property

#End Region

#Region " List View "
#Region "State Imagelist"
    ''' <summary>
    ''' The only list view state image here; unlike the buttons it has no disabled, pressed or
    ''' normal variant.
    ''' </summary>
    Shared ReadOnly Property ItemMenu_MouseOnImage() As Bitmap
        Get
            Return My.Resources.ItemMenu_MouseOnImage
        End Get
    End Property
#End Region
#End Region

#Region "Up Button"

    ''' <summary>
    ''' The Up Button Image When The Button Is Disabled
    ''' </summary>
    Shared ReadOnly Property UpBtn_MouDisabled() As Bitmap
        Get
            Return My.Resources.UpBtn_MouDisabled
        End Get
    End Property

    ''' <summary>
    ''' The Up Button Image When The Mouse Button Get Down
    ''' </summary>
    Shared ReadOnly Property UpBtn_MouMouseDown() As Bitmap
        Get
            Return My.Resources.UpBtn_MouMouseDown
        End Get
    End Property

    ''' <summary>
    ''' The Up Button Image When The Mouse Move On The Object
    ''' </summary>
    Shared ReadOnly Property UpBtn_MouMouseOn() As Bitmap
        Get
            Return My.Resources.UpBtn_MouMouseOn
        End Get
    End Property

    ''' <summary>
    ''' The Up Button Image When The Mouse Dont Move On Object Or No Mouse Anything Happen
    ''' </summary>
    Shared ReadOnly Property UpBtn_MouNormal() As Bitmap
        Get
            Return My.Resources.UpBtn_MouNormal
        End Get
    End Property

#End Region

#Region "VScrollBarEx"

    ''' <summary>
    ''' The vScrollBarEx1 DownArrowImage .....
    ''' </summary>
    Public Shared ReadOnly Property vScrollBarEx1_DownArrowImage() As Image
        Get
            ' Typed as Image rather than Bitmap, unlike the button images, so callers that need
            ' Bitmap members must cast the result.
            Return My.Resources.vScrollBarEx1_DownArrowImage
        End Get
    End Property

    ''' <summary>
    ''' The vScrollBarEx1 ThumbBottomImage .....
    ''' </summary>
    Public Shared ReadOnly Property vScrollBarEx1_ThumbBottomImage() As Image
        Get
            Return My.Resources.vScrollBarEx1_ThumbBottomImage
        End Get
    End Property

    ''' <summary>
    ''' The vScrollBarEx1 ThumbBottomSpanImage .....
    ''' </summary>
    Public Shared ReadOnly Property vScrollBarEx1_ThumbBottomSpanImage() As Image
        Get
            Return My.Resources.vScrollBarEx1_ThumbBottomSpanImage
        End Get
    End Property

    ''' <summary>
    ''' The vScrollBarEx1 ThumbMiddleImage .....
    ''' </summary>
    Public Shared ReadOnly Property vScrollBarEx1_ThumbMiddleImage() As Image
        Get
            Return My.Resources.vScrollBarEx1_ThumbMiddleImage
        End Get
    End Property

    ''' <summary>
    ''' The vScrollBarEx1 ThumbTopImage .....
    ''' </summary>
    Public Shared ReadOnly Property vScrollBarEx1_ThumbTopImage() As Image
        Get
            Return My.Resources.vScrollBarEx1_ThumbTopImage
        End Get
    End Property

    ''' <summary>
    ''' The vScrollBarEx1 ThumbTopSpanImage .....
    ''' </summary>
    Public Shared ReadOnly Property vScrollBarEx1_ThumbTopSpanImage() As Image
        Get
            Return My.Resources.vScrollBarEx1_ThumbTopSpanImage
        End Get
    End Property

    ''' <summary>
    ''' The vScrollBarEx1 UpArrowImage .....
    ''' </summary>
    Public Shared ReadOnly Property vScrollBarEx1_UpArrowImage() As Image
        Get
            Return My.Resources.vScrollBarEx1_UpArrowImage
        End Get
    End Property
#End Region

End Class
