' Contract for a tile control that loads one question for a visitor.
Imports SelvoNia.Structures

Public Interface IQuickPickAnswersTileControl

    Sub LoadQuestion(ByVal Question As IQuestionsClass.CustomQuestion, ByVal Visitor As ExtendedVisitorDetails)

End Interface
