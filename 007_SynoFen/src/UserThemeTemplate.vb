' Saves a user's theme settings to an XML file and loads them back. UserThemeShared holds the
' current file path and the theme object shared by its two methods. SerializeTheme writes
' ActiveSkin to that path, first asking for a file with a save dialog if no path is set.
' DeserializeTheme reads the file at that path into a new theme and replaces ActiveSkin with it.
' UserThemeTemplate holds the settings, and most of them raise PropertyChanged when set so bound
' editors can react.
Imports System.Runtime.Serialization
Imports System.Windows.Forms
Imports SelvoNia
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports System.Collections.Generic
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports BelroZo


''' <summary>
''' Set ActiveSkinFilePath before calling DeserializeTheme, because loading never prompts for a
''' file; a successful save dialog also leaves the chosen path here for later loads and saves.
''' </summary>
Public Class UserThemeShared
    Property ActiveSkinFilePath As String
    Property ActiveSkin As UserThemeTemplate
    ''' <summary>
    ''' Returns True only when the file is written. It returns False if the dialog is cancelled or
    ''' an exception is shown to the user.
    ''' </summary>
    Public Function SerializeTheme(ByVal GlobalThemesPath As String) As Boolean
        Try

            ' The dialog appears only while no path is stored, so after the first save, later
            ' saves overwrite the same file without asking.
            If String.IsNullOrEmpty(ActiveSkinFilePath) Then
                Using SaveAs As New SaveFileDialog
                    ' GlobalThemesPath only sets the folder the dialog opens in. If the folder
                    ' does not exist, the dialog uses its own default.
                    If Directory.Exists(GlobalThemesPath) Then
                        SaveAs.InitialDirectory = GlobalThemesPath
                    End If

                    SaveAs.Filter = "Norletra Theme File|*.NorletraSkin"
                    If SaveAs.ShowDialog() = DialogResult.OK Then
                        ' The path is kept even if the write below then fails, so the next save
                        ' goes to this file without a prompt.
                        ActiveSkinFilePath = SaveAs.FileName
                    Else
                        Return False
                    End If
                End Using

            End If

            ' StreamWriter creates the file, or overwrites it if it already exists.
            Using ObjectWriter As New StreamWriter(ActiveSkinFilePath)
                ' XmlSerializer writes the public read/write properties of UserThemeTemplate and
                ' stores byte arrays as base64 text. It ignores the DataContract and DataMember
                ' attributes.
                Dim SkinSerializer As New Serialization.XmlSerializer(GetType(UserThemeTemplate))

                SkinSerializer.Serialize(ObjectWriter, ActiveSkin)
            End Using
            Return True
        Catch ex As Exception
            ' Any exception, such as an unwritable path or a type that cannot be serialized, is
            ' shown in full to the user instead of being passed up.
            MsgBox(ex.ToString)
            Return False
        End Try
    End Function
    Public Function DeserializeTheme() As Boolean
        Try
            ' File.Exists is also False for an empty or Nothing path, so a missing path returns
            ' False without an exception.
            If Not File.Exists(ActiveSkinFilePath) Then
                Return False
            Else
                ' This starting instance is always replaced by the deserialized one, or discarded
                ' if reading throws.
                Dim LoadedSkin As New UserThemeTemplate

                Using objectreader As New StreamReader(ActiveSkinFilePath)
                    Dim OverviewDeserializer As New Serialization.XmlSerializer(GetType(UserThemeTemplate))
                    LoadedSkin = CType(OverviewDeserializer.Deserialize(objectreader), UserThemeTemplate)
                    objectreader.Close()
                End Using

                ' ActiveSkin changes only after reading succeeds, so a failed load keeps the
                ' previous theme in place.
                ActiveSkin = LoadedSkin
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try
    End Function
End Class
''' <summary>
''' The DataMember attributes only affect DataContractSerializer. The XmlSerializer calls above
''' select properties by their public accessors instead.
''' </summary>
<DataContract>
Public Class UserThemeTemplate
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' Auto-implemented properties like this one have no setter logic, so changing them raises no
    ''' PropertyChanged.
    ''' </summary>
    <DataMember>
    Public Property AgreementZoomLevel As Integer
    <DataMember>
    Property ColourScheme As Integer
    <DataMember>
    Public Property DragDropControlLayout As DragDropControlLayout
    <DataMember>
    Public Property MainScreenBackgroundImage As Byte()
        Get
            Return _MainScreenBackgroundImage
        End Get
        Set(value As Byte())
            _MainScreenBackgroundImage = value
            ' The event is raised on every assignment, even when the new value equals the old one.
            OnPropertyChanged("MainScreenBackgroundImage")
        End Set
    End Property
    Private _MainScreenBackgroundImage As Byte()
    <DataMember>
    Property MainScreenTileControlLayout As Byte()
    <DataMember>
    Public Property NonMainScreenBackgroundImage As Byte()
        Get
            Return _NonMainScreenBackgroundImage
        End Get
        Set(value As Byte())
            _NonMainScreenBackgroundImage = value
            OnPropertyChanged("NonMainScreenBackgroundImage")
        End Set
    End Property
    Private _NonMainScreenBackgroundImage As Byte()
    <DataMember>
    Public Property StartAgainButtonImage As Byte()
        Get
            Return _StartAgainButtonImage
        End Get
        Set(value As Byte())
            _StartAgainButtonImage = value
            OnPropertyChanged("StartAgainButtonImage")
        End Set
    End Property
    Private _StartAgainButtonImage As Byte()
    <DataMember>
    Public Property ThemeFontColour As Integer
        Get
            Return _ThemeFontColour
        End Get
        Set(value As Integer)
            _ThemeFontColour = value
            OnPropertyChanged("ThemeFontColour")
        End Set
    End Property
    Private _ThemeFontColour As Integer
    <DataMember>
    Public Property ThemeFontName As String
        Get
            Return _ThemeFontName
        End Get
        Set(value As String)
            _ThemeFontName = value
            OnPropertyChanged("ThemeFontName")
        End Set
    End Property
    Private _ThemeFontName As String
    <DataMember>
    Public Property ThemeFontSize As Single
        Get
            Return _ThemeFontSize
        End Get
        Set(value As Single)
            _ThemeFontSize = value
            OnPropertyChanged("ThemeFontSize")
        End Set
    End Property
    Private _ThemeFontSize As Single
    <DataMember>
    Property ThemeName As String
        Get
            Return _ThemeName
        End Get
        Set(value As String)
            _ThemeName = value
            OnPropertyChanged("ThemeName")
        End Set
    End Property
    Private _ThemeName As String
    <DataMember>
    Public Property ThemeSecondaryFontColour As Integer
        Get
            Return _ThemeSecondaryFontColour
        End Get
        Set(value As Integer)
            _ThemeSecondaryFontColour = value
            OnPropertyChanged("ThemeSecondaryFontColour")
        End Set
    End Property
    Private _ThemeSecondaryFontColour As Integer
    ''' <summary>
    ''' The lists can change without any notification, because neither replacing them nor editing
    ''' their items raises PropertyChanged.
    ''' </summary>
    <DataMember>
    Property TileCollection As List(Of UserThemeTile)
    <DataMember>
    Property TilePositions As List(Of String)
    <DataMember>
    Public Property TimedMessageFontColour As Integer
        Get
            Return _TimedMessageFontColour
        End Get
        Set(value As Integer)
            _TimedMessageFontColour = value
            OnPropertyChanged("TimedMessageFontColour")
        End Set
    End Property
    Private _TimedMessageFontColour As Integer
    <DataMember>
    Property StartAgainFontColour As Integer
        Get
            Return _StartAgainFontColour
        End Get
        Set(value As Integer)
            _StartAgainFontColour = value
            OnPropertyChanged("StartAgainFontColour")
        End Set
    End Property
    Private _StartAgainFontColour As Integer
    <DataMember>
    Public Property DefaultTileFontName As String
        Get
            Return _DefaultTileFontName
        End Get
        Set(value As String)
            _DefaultTileFontName = value
            OnPropertyChanged("DefaultTileFontName")
        End Set
    End Property
    Private _DefaultTileFontName As String
    <DataMember>
    Public Property DefaultTileFontSize As Single
        Get
            Return _DefaultTileFontSize
        End Get
        Set(value As Single)
            _DefaultTileFontSize = value
            OnPropertyChanged("DefaultTileFontSize")
        End Set
    End Property
    Private _DefaultTileFontSize As Single
    <DataMember>
    Public Property DefaultTileFontColour As Integer
        Get
            Return _DefaultTileFontColour
        End Get
        Set(value As Integer)
            _DefaultTileFontColour = value
            OnPropertyChanged("DefaultTileFontColour")
        End Set
    End Property
    Private _DefaultTileFontColour As Integer
    <DataMember>
    Public Property DefaultCustomTileSize As Integer
        Get
            Return _DefaultCustomTileSize
        End Get
        Set(value As Integer)
            _DefaultCustomTileSize = value
            OnPropertyChanged("DefaultCustomTileSize")
        End Set
    End Property

    Private _DefaultCustomTileSize As Integer
    <DataMember>
    Public Property DefaultCustomTileBackgroundImage As Byte()
        Get
            Return _DefaultCustomTileBackgroundImage
        End Get
        Set(value As Byte())
            _DefaultCustomTileBackgroundImage = value
            OnPropertyChanged("DefaultCustomTileBackgroundImage")
        End Set
    End Property

    Private _DefaultCustomTileBackgroundImage As Byte()
    ''' <summary>
    ''' Listeners receive only the property name; they read the new value back from the sender.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Sets field only when value differs and returns whether it changed. For example, with field
    ''' 12 and value 12 it returns False and raises nothing; with value 14 it stores 14, raises the
    ''' event and returns True. Byte arrays are compared by reference, so a new array with equal
    ''' contents still counts as a change.
    ''' </summary>
    Protected Overridable Function UpdateField(Of T)(ByRef field As T, value As T,
   propertyName As String) As Boolean
        If [EqualityComparer](Of T).[Default].Equals(field, value) Then
            Return False
        End If

        field = value
        ' An empty or Nothing name still updates the field but raises no event.
        If Not String.IsNullOrEmpty(propertyName) Then
            OnPropertyChanged(propertyName)
        End If

        Return True
    End Function

    ''' <summary>
    ''' Uses Me as the sender. If nothing has subscribed, RaiseEvent does nothing.
    ''' </summary>
    Protected Overridable Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
