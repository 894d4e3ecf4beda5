Imports SelvoNia.Structures
Imports System.Drawing

 
''' <summary>
''' Contract for the kiosk screen saver. ImageList is a ReadOnly property, yet the List it returns
''' can still be changed by callers. ScreenSaverImageChanged carries no arguments, so handlers read
''' CurrentImage for the new picture. CurrentScreenSaverForm is settable and may be Nothing.
''' </summary>
Public Interface IScreenSaverClass

    ''' <summary>
    ''' Specifies the frequency in seconds at which images are changed whilst in the screen saver form.
    ''' </summary>
    ''' <remarks></remarks>
    Property ScreenSaverImageChangeFrequency As Integer

    ''' <summary>
    ''' Sends back the parent form to the calling routine.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property ParentForm As ICoreFormMethods

    ''' <summary>
    ''' Returns the current screen saver form if it is active, null / nothing if it has been disabled
    ''' </summary>
    ''' <remarks></remarks>
    Property CurrentScreenSaverForm As Form

    ''' <summary>
    ''' Specifies the current image displayed as the background image
    ''' </summary>
    ''' <remarks></remarks>
    Property CurrentImage As Bitmap

    ''' <summary>
    ''' Specifies the current image list which contains the screen saver background images
    ''' </summary>
    ''' <remarks></remarks>
    ReadOnly Property ImageList As List(Of Bitmap)

    ''' <summary>
    ''' Shows the screen saver form
    ''' </summary>
    ''' <remarks></remarks>
    Sub Show()

    ''' <summary>
    ''' Hides the screen saver form
    ''' </summary>
    ''' <remarks></remarks>
    Sub Hide()

    ''' <summary>
    ''' Reloads the background images to display in the screen saver form
    ''' </summary>
    ''' <remarks></remarks>
    Sub ReloadScreenSaverImagesToDisplay()

    ''' <summary>
    ''' Specifies that the screen saver image has changed
    ''' </summary>
    ''' <remarks></remarks>
    Event ScreenSaverImageChanged()


End Interface
