''' <summary>
''' Skin layout. ColourScheme is a plain Integer, so values outside the 0 to 9 range of the
''' theme's ColourScheme enum are not rejected by type. MainScreenTileControlStyles is an Object
''' that callers must cast.
''' </summary>
Public Interface IDesignLayout


    ''' <summary>
    ''' Separate from NorletraThemeName; nothing here ties the two names together.
    ''' </summary>
    Property BaseSkinName As String

    ''' <summary>
    ''' A byte array containing the current top left customer logo 
    ''' </summary>
    ''' <value>The current top left customer logo</value>
    ''' <returns>Returns a byte array with the current top left customer logo if set else nothing</returns>
    Property TopLeftCustomerImage As Byte()

    ''' <summary>
    ''' A byte array containing the current top centre customer logo 
    ''' </summary>
    ''' <value>The current top centre customer logo</value>
    ''' <returns>Returns a byte array with the current top centre customer logo if set else nothing</returns>
    Property TopCentreCustomerImage As Byte()

    ''' <summary>
    ''' A byte array containing the current top right customer logo 
    ''' </summary>
    ''' <value>The current top right customer logo</value>
    ''' <returns>Returns a byte array with the current top right customer logo if set else nothing</returns>
    Property TopRightCustomerImage As Byte()

    ''' <summary>
    ''' The current top left customer logo src path 
    ''' </summary>
    ''' <value>The current top left customer logo src path</value>
    ''' <returns>Returns a String with the cutomer logo src path if set else nothing</returns>
    Property TopLeftCustomerImageSrc As String

    ''' <summary>
    ''' The current top centre customer logo src path 
    ''' </summary>
    ''' <value>The current top centre customer logo src path</value>
    ''' <returns>Returns a String with the cutomer logo src path if set else nothing</returns>
    Property TopCentreCustomerImageSrc As String

    ''' <summary>
    ''' The current top right customer logo src path 
    ''' </summary>
    ''' <value>The current top right customer logo src path</value>
    ''' <returns>Returns a String with the cutomer logo src path if set else nothing</returns>
    Property TopRightCustomerImageSrc As String


    ''' <summary>
    ''' The Custom colour scheme number
    ''' </summary>
    ''' <value>The Custom colour scheme numbe</value>
    ''' <returns>Returns an integer with the Custom colour scheme numbe</returns>
    Property ColourScheme As Integer


    ''' <summary>
    ''' The skin name 
    ''' </summary>
    ''' <value>The skin name</value>
    ''' <returns>Returns a String with the skin's name</returns>
    Property NorletraThemeName As String

    ''' <summary>
    ''' The main screen tile controls (not good to use indirectly)
    ''' </summary>
    ''' <value>The main screen tile controls</value>
    ''' <returns>Returns the main screen tile controls</returns>
    Property MainScreenTileControlStyles() As Object

    ''' <summary>
    ''' Returns an IDesignLayout, and nothing here says whether it is this instance or a new
    ''' one, so use the returned value.
    ''' </summary>
    Function Load(ActiveSkin As String) As IDesignLayout

End Interface
