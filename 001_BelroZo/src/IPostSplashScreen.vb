Public Interface IPostSplashScreen

    ''' <summary>
    ''' Display is the only member.
    ''' </summary>
    Sub Display()

End Interface
