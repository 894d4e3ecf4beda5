Imports SelvoNia.Structures

''' <summary>
''' Contract for the question sequence asked of visitors and contractors. CurrentQuestion is a
''' nullable CustomQuestion, so callers check HasValue before reading Value.
''' </summary>
Public Interface IQuestionsClass
    ''' <summary>
    ''' CustomQuestion is a Structure, so items read from QuestionsToAsk or CurrentQuestion are
    ''' copies. QuestionsToAsk(i).Complete = True does not compile. Copy the item, set Complete,
    ''' then assign the copy back to the list.
    ''' </summary>
    Structure CustomQuestion
        Public QuestionInfo As CustomQuestions
        Public Complete As Boolean
    End Structure
    ''' <summary>
    ''' Members number from 0 in order, COMPANY being 0 and POSITION 7. Inserting a member shifts
    ''' the value of every member after it.
    ''' </summary>
    Enum PredefinedQuestion
        ''' <summary>
        ''' Visitor's company name question.
        ''' </summary>
        ''' <remarks></remarks>
        COMPANY
        ''' <summary>
        ''' Vehicle registration question.
        ''' </summary>
        ''' <remarks></remarks>
        VEHICLE_REGISTRATION
        ''' <summary>
        ''' Who are you visiting / contact / volunteer / student / contractor etc.
        ''' </summary>
        ''' <remarks></remarks>
        WHO_ARE_YOU_HERE_TO_VISIT
        ''' <summary>
        ''' Your name.
        ''' </summary>
        ''' <remarks></remarks>
        YOUR_NAME
        ''' <summary>
        ''' Would you like some assistance in the event of a fire?
        ''' </summary>
        ''' <remarks></remarks>
        USER_NEEDS_ASSISTANCE
        ''' <summary>
        ''' Email address.
        ''' </summary>
        ''' <remarks></remarks>
        EMAIL
        ''' <summary>
        ''' Mobile number.
        ''' </summary>
        ''' <remarks></remarks>
        MOBILE
        ''' <summary>
        ''' Your position within the company.
        ''' </summary>
        ''' <remarks></remarks>
        POSITION
    End Enum
    Enum PredefinedQuestionFor
        VISITORS
        EVENTS
        CONTRACTOR
        DBS
    End Enum
    ''' <summary>
    ''' FREETEXT is 0 and is the default of an unset QuestionType.
    ''' </summary>
    Enum QuestionType
        FREETEXT
        YES_NO
        MULTICHOICE
    End Enum

    ''' <summary>
    ''' Both events carry no arguments, so handlers read CurrentQuestion and AnswersToQuestions for
    ''' details.
    ''' </summary>
    Event AskingQuestion()
    Event AllQuestionsAnswered()

    ''' <summary>
    ''' Datatable parent object holding all details about all custom questions
    ''' </summary>
    ''' <returns></returns>
    Property CustomQuestionParentData As DataTable

    ''' <summary>
    ''' Date of the last update in the database of the custom question parent data
    ''' </summary>
    ''' <returns></returns>
    Property CustomQuestionParentDataLastUpdated As DateTime

    ''' <summary>
    ''' Returns details of a selected custom question based on the parameter passed in by QuestionID
    ''' </summary>
    ''' <param name="QuestionID"></param>
    ''' <returns></returns>
    Function GetCustomQuestionByID(ByVal QuestionID As Integer) As CustomQuestions

    ''' <summary>
    ''' Gets a predefined question based on the appropriate section for the visitor to be processed
    ''' </summary>
    ''' <param name="PredefinedQuestionType"></param>
    ''' <param name="WhoFor"></param>
    ''' <remarks></remarks>
    Function AddPredefinedQuestion(ByVal PredefinedQuestionType As PredefinedQuestion, ByVal WhoFor As PredefinedQuestionFor) As CustomQuestion


    ''' <summary>
    ''' Determines any previous pre-book questions already answered
    ''' </summary>
    ''' <param name="Visitor"></param>
    ''' <remarks></remarks>
    Function GetAnswersToPreviouslyAskedQuestions(ByVal Visitor As ExtendedVisitorDetails) As DataTable
    ''' <summary>
    ''' The list of questions to ask the visitor / contractor
    ''' </summary>
    ''' <remarks></remarks>
    Property QuestionsToAsk As List(Of CustomQuestion)
    ''' <summary>
    ''' Specifies the current question to ask
    ''' </summary>
    ''' <remarks></remarks>
    Property CurrentQuestion As CustomQuestion?
    ''' <summary>
    ''' The list of questions asked and their answers
    ''' </summary>
    ''' <remarks></remarks>
    Property AnswersToQuestions As List(Of CustomAnswers)

    ''' <summary>
    ''' Runs the answer function and then determines the next question to ask
    ''' </summary>
    ''' <param name="Answer"></param>
    ''' <param name="AssociatedID"></param>
    ''' <remarks></remarks>
    Sub ProcessAnswer(ByVal Answer As String, ByVal AssociatedID As String)


    ''' <summary>
    ''' Determines the next question to ask and actions accordingly.
    ''' </summary>
    ''' <remarks></remarks>
    Sub AskQuestions(ByVal SwitchedFromMultiChoiceToFreeText As Boolean)

    ''' <summary>
    ''' Resets the questions.
    ''' </summary>
    ''' <remarks></remarks>
    Sub ResetQuestions()

    ''' <summary>
    ''' Resets the previously asked questions so that they can be asked again
    ''' </summary>
    ''' <remarks></remarks>
    Sub ResetPreviouslyAskedQuestions()
    ''' <summary>
    ''' After all questions have been processed, this method is fired to complete 
    ''' </summary>
    ''' <remarks></remarks>
    Sub SubmitIncompleteVisitorBarcodeSignInSignOutProcess(ByVal visitorId As String)

    ''' <summary>
    ''' Pairs with SubmitIncompleteVisitorBarcodeSignInSignOutProcess above, and both take the
    ''' visitor ID as a String.
    ''' </summary>
    Sub SubmitCompleteVisitorBarcodeSignInSignOutProcess(ByVal visitorId As String)

    ''' <summary>
    ''' type is a String, not PredefinedQuestionFor, so the compiler does not check which values are
    ''' passed.
    ''' </summary>
    Function HasPrebookedAlreadyAnsweredCustomQuestions(ByVal personId As String, ByVal type As String) As Boolean

    ''' <summary>
    ''' This is here just to manually add the QR code question into the config as it is not displayed on screen but needs manually adding in
    ''' </summary>
    ''' <remarks></remarks>
    Sub AskManualQRCodeQuestion()
End Interface
