''' <summary>
''' Asks one CustomQuestion from IQuestionsClass, returning a Boolean, and raises
''' MultipleChoiceQuestionAnswered with the question and the chosen answer string.
''' </summary>
Public Interface IMultiChoiceQuestionTileControl

#Region "Options Class"

    Property Questions() As List(Of IQuestionsClass.CustomQuestion)

    Function AskAQuestion(ByVal Question As IQuestionsClass.CustomQuestion) As Boolean

#End Region

    Event MultipleChoiceQuestionAnswered(ByVal Question As IQuestionsClass.CustomQuestion, ByVal Answer As String)

End Interface
