' Base form that tracks which screen is shown. Each change records the prior screen, raises
' CurrentScreenChanged and echoes the screen name to a debug label if one exists. Helpers look up
' controls by public property or by name in the control tree, and find tiles in the first group of
' a tile control. Both question handlers set a screen mode, and rejection then calls
' AskQuestions(False) on the supplied questions object.
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports BelroZo
Imports NorletraFormComponents

Public Class BaseForm
		Implements IBaseForm

		Public Event CurrentScreenChanged() Implements IBaseForm.CurrentScreenChanged

#Region "Properties"

		Public Property DefaultSkin As IDefaultSkin Implements IBaseForm.DefaultSkin

		Public ReadOnly Property PreviousScreen As IBaseForm.ScreenMode Implements IBaseForm.PreviousScreen
			Get
				Return _PreviousScreen
			End Get
		End Property

		Public Delegate Sub UpdateDebugFeedbackLabelDelegate(ByVal CurrentScreen As String)
		Private _CurrentScreen As IBaseForm.ScreenMode
		Private _PreviousScreen As IBaseForm.ScreenMode

		''' <summary>
		''' Marshals to the UI thread through Invoke when called from another thread. Otherwise it
		''' searches all nested controls and sets the text only when exactly one control named
		''' lblDebugFeedback exists, so no match or several matches change nothing.
		''' </summary>
		Private Sub UpdateDebugFeedbackLabel(ByVal CurrentScreen As String)
			If Me.InvokeRequired Then
				Dim d As New UpdateDebugFeedbackLabelDelegate(AddressOf UpdateDebugFeedbackLabel)
				Me.Invoke(d, New Object() {CurrentScreen})
			Else
				Dim FoundControls = Me.Controls.Find("lblDebugFeedback", True)

				Dim c As Control = Nothing

				If FoundControls.Count = 1 Then
					c = FoundControls.First
				End If

				If Not c Is Nothing Then
					c.Text = CurrentScreen
				End If
			End If
		End Sub

		Public Property CurrentScreen As IBaseForm.ScreenMode Implements IBaseForm.CurrentScreen
			Get
				Return _CurrentScreen
			End Get
			Set
				' Assigning the current value does nothing: the previous screen is kept and no
				' event is raised.
				If _CurrentScreen = Value Then
					Exit Property
				End If

				' The old value is saved before it is overwritten, and event handlers run before
				' the debug label is updated.
				_PreviousScreen = _CurrentScreen
				_CurrentScreen = Value
				RaiseEvent CurrentScreenChanged()
				UpdateDebugFeedbackLabel(_CurrentScreen.ToString)
			End Set
		End Property

#End Region

#Region "Work With Other Forms"
		''' <summary>
		''' Returns the first open form whose Name matches exactly, or Nothing.
		''' </summary>
		Public Function GetExistingForm(ByVal FormName As String) As Form
			For Each Existing As Form In Application.OpenForms
				If Existing.Name = FormName Then
					Return Existing
				End If
			Next

			Return Nothing
		End Function
#End Region
		''' <summary>
		''' Returns DefaultValue when the item is Nothing or empty, otherwise the item itself; a
		''' whitespace-only string is returned unchanged.
		''' </summary>
		Public Shared Function GetConfigurationItem(ByVal ConfigurationItem As String, ByVal DefaultValue As String) As String
			If ConfigurationItem Is Nothing Then
				Return DefaultValue
			End If

			If String.IsNullOrEmpty(ConfigurationItem) Then
				Return DefaultValue
			End If

			Return ConfigurationItem
		End Function

		Public Property clsDesignLayout As IDesignLayout Implements IBaseForm.clsDesignLayout

		Public Sub RemoveControl(ByVal ParentControl As Control, ByVal ControlName As String) Implements IBaseForm.RemoveControl
			ParentControl.Controls.RemoveByKey(ControlName)
		End Sub

		Public Sub RemoveControl(ByVal ControlName As String) Implements IBaseForm.RemoveControl
			Me.Controls.RemoveByKey(ControlName)
		End Sub

		Public Function GetTileControl(ControlName As String) As TileControl Implements IBaseForm.GetTileControl
			' A name that matches nothing gives Nothing, while a matching control that is not a
			' TileControl makes CType throw.
			Dim c As TileControl = CType(GetControl(ControlName), TileControl)

			If Not c Is Nothing Then
				Return c
			End If

			Return Nothing
		End Function

		''' <summary>
		''' A public property with this name on the runtime form type wins. Otherwise the control
		''' tree is searched recursively, and only a single match is returned.
		''' </summary>
		Public Function GetControl(ControlName As String) As Control Implements IBaseForm.GetControl
			Dim t As Type = Me.GetType
			Dim p As PropertyInfo = t.GetProperty(ControlName)

			If Not p Is Nothing Then
				Return CType(p.GetValue(Me), Control)
			End If

			Dim FoundControls = Me.Controls.Find(ControlName, True)

			If FoundControls.Count = 1 Then
				Return FoundControls.First
			End If
	
			Return Nothing
		End Function

		Public Sub New()
			' The layout object is created before InitializeComponent, so it already exists while
			' the designer setup runs.
			clsDesignLayout = New clsDesignLayout

			InitializeComponent()
		End Sub

		Public Function GetTileByCaption(TileControl As TileControl, ControlCaption As String) As TileItem Implements IBaseForm.GetTileByCaption
			If TileControl Is Nothing Then
				Return Nothing
			End If

			If Not TileControl.Groups.Count > 0 Then
				Return Nothing
			End If

			' Only the first group is searched, and the first tile whose Text equals the caption
			' is returned.
			For Each Item As TileItem In TileControl.Groups.Item(0).Items
				If Item.Text = ControlCaption Then
					Return Item
				End If
			Next

			Return Nothing
		End Function

		Public Function GetTileByName(TileControl As TileControl, ControlName As String) As TileItem Implements IBaseForm.GetTileByName
			If TileControl Is Nothing Then
				Return Nothing
			End If

			If Not TileControl.Groups.Count > 0 Then
				Return Nothing
			End If

			' Name lookup is also limited to the first group.
			Return TileControl.Groups.Item(0).GetTileItemByName(ControlName)
		End Function

		Public Sub AcceptPreviouslyAnsweredQuestions(clsQuestions As IQuestionsClass) _
			Implements IBaseForm.AcceptPreviouslyAnsweredQuestions

			CurrentScreen = IBaseForm.ScreenMode.VISITOR_FACIAL_RECOGNITION_PREVIOUS_ANSWERED_QUESTION_ACCEPTED
		End Sub

		Public Sub RejectPreviouslyAnsweredQuestions(clsQuestions As IQuestionsClass) _
			Implements IBaseForm.RejectPreviouslyAnsweredQuestions

			CurrentScreen = IBaseForm.ScreenMode.VISITOR_FACIAL_RECOGNITION_PREVIOUS_ANSWERED_QUESTION_REJECTED

			clsQuestions.AskQuestions(False)
		End Sub
	End Class
