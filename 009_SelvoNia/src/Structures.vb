' Defines the plain data shapes that the rest of the program passes around, stores and serializes:
' visitor, staff, pupil, event, check, report, job and integration records, each made only of
' public fields with no methods and no validation. Many classes carry marker attributes such as
' DatabaseTableName, DatabaseFieldName, DatabaseFieldType, DisplayType, NonPersistent, NonNullable
' and DatabasePrimaryKey. These attach a table name, column name, DbType or display type to a
' field, and it is up to the code that reads them to act on them. Composite classes such as
' ExtendedVisitorDetails, DBSExtendedRecord and DBSActivity bundle a base record with lists of
' related rows, and the job classes wrap payloads for queued work. Structures copy by value and
' classes by reference, and no type creates its lists, so every list field starts as Nothing.
Imports Newtonsoft.Json
Imports System.Drawing
Imports System.Runtime.Serialization

''' <summary>
''' Every shape is a type in this namespace. Code outside it names them as
''' Structures.BasicVisitorDetails, Structures.DBSRecord and so on.
''' </summary>
Namespace Structures
    ''' <summary>
    ''' Value-type record: assigning it to another variable or passing it ByVal copies every field,
    ''' so changing the copy leaves the original untouched. In VB, Date and DateTime are the same
    ''' type, so DateSignedIn, TimeSignedIn and TimeSignedOut each hold a full date and time. Each
    ''' reads as the minimum DateTime until it is set.
    ''' </summary>
    Public Structure CRVisitorDetails
        Public VisitorID As String
        Public VisitorName As String
        Public CompanyName As String
        Public Visiting As String
        Public VehicleReg As String
        Public DateSignedIn As Date
        Public TimeSignedIn As DateTime
        Public TimeSignedOut As DateTime
    End Structure

    ''' <summary>
    ''' Job payload keyed by a Guid DBSID, carrying an image as text and the TakePhotoOnSignIn flag.
    ''' An unset DBSID reads as Guid.Empty, and nothing in this class rejects that value.
    ''' </summary>
    Public Class SyncDBSImageToMasterJob
        Public DBSID As Guid
        Public Image As String
        Public TakePhotoOnSignIn As Boolean
    End Class
    ''' <summary>
    ''' Holds AskEvacAssistanceQuestion and EvacAssistance as plain Booleans, while DBSRecord holds
    ''' both as Boolean?. Filling this job from a DBSRecord whose value is Nothing therefore needs
    ''' an explicit choice, because a plain Boolean cannot keep the unset state.
    ''' </summary>
    Public Class SyncDBSRecordToMasterJob
        Public DBSID As Guid
        Public AskEvacAssistanceQuestion As Boolean
        Public EvacAssistance As Boolean
    End Class
    ''' <summary>
    ''' IssueDate is a Date while EndDate is text, so any comparison between the two needs EndDate
    ''' parsed by the reader. Nothing here checks that EndDate holds a valid date or one later than
    ''' IssueDate.
    ''' </summary>
    Public Class LicenceInfo
        Public LicenceID As String
        Public LicenceType As String
        Public LicenceDescription As String
        Public IssueDate As Date
        Public IssuedBy As String
        Public EndDate As String
        Public DeviceID As String
        Public DeviceThumbPrint As String
        Public DeviceType As String
    End Class
    ''' <summary>
    ''' Visitor row tagged with the table name "Visitors". Several identifiers that are Guids in
    ''' meaning are held as String and tagged DisplayType(String) with
    ''' DatabaseFieldType(DbType.Guid), so the in-memory type and the declared storage type differ
    ''' for those fields.
    ''' </summary>
    <DatabaseTableName("Visitors")>
    Public Class BasicVisitorDetails
        ''' <summary>
        ''' VisitorID stays a String in memory while its attribute names DbType.Guid. An empty or
        ''' malformed string is not rejected by anything in this class.
        ''' </summary>
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public VisitorID As String
        ''' <summary>
        ''' The "Name" string lives in the attribute, not in the field name. Renaming VisitorName
        ''' therefore leaves the attribute value unchanged, and the two can be edited independently.
        ''' </summary>
        <DatabaseFieldName("Name")>
        Public VisitorName As String
        Public Visiting As String
        ''' <summary>
        ''' CompanyName carries the attribute string "Company", the same text that DBSRecord and
        ''' BasicPreBookedDetails use as plain field names.
        ''' </summary>
        <DatabaseFieldName("Company")>
        Public CompanyName As String
        Public VehicleReg As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public DBSID As String
        Public EventID As String
        Public AttendeeID As String
        Public BarcodeID As String
        ''' <summary>
        ''' VisitorDate and Expires are Date?, so Nothing means no value. LastActivityTime below is
        ''' a plain Date and reads as the minimum DateTime when never set, which HasValue cannot
        ''' detect.
        ''' </summary>
        Public VisitorDate As Date?
        Public LastActivity As String
        Public LastActivityTime As Date
        Public LastLocation As String
        Public Expires As Date?
        Public Comments As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public StaffID As String
        Public SiteID As String
        ''' <summary>
        ''' Recognised and VisitorRecognisedId are independent fields. Nothing here requires
        ''' VisitorRecognisedId to be filled when Recognised is True, or empty when it is False.
        ''' </summary>
        Public Recognised As Boolean
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public VisitorRecognisedId As String
        ''' <summary>
        ''' Both timings are Integers that default to 0, so a zero value and an unset value look the
        ''' same.
        ''' </summary>
        Public TimeToSignIn As Integer
        Public TimeToSignOut As Integer
        Public VisitingAutoSelected As Boolean
        Public TrustID As String
        ''' <summary>
        ''' DecodedImage is marked NonPersistent, unlike the fields around it. It holds a
        ''' System.Drawing.Image object in memory and is Nothing until something assigns it.
        ''' </summary>
        <NonPersistent>
        Public DecodedImage As Image
        Public AllowVisitorMemory As Boolean
        ''' <summary>
        ''' CompanyID is Guid?, so "no company" is Nothing rather than Guid.Empty, and code should
        ''' test HasValue before reading .Value, which throws when there is no value.
        ''' </summary>
        Public CompanyID As Guid?
        Public CompanyVisiting As String
        Public EmailAddress As String
        ''' <summary>
        ''' The feedback group uses nullable dates, rating and actioned flag, so Nothing is kept
        ''' apart from a real False or 0. FeedbackAverageRating is a Double?, so an average such as
        ''' (4 + 5) / 2 keeps its fraction as 4.5.
        ''' </summary>
        Public FeedbackSentDate As Date?
        Public FeedbackAverageRating As Double?
        Public Feedback As String
        Public FeedbackHR As String
        Public FeedbackComment As String
        Public FeedbackDate As Date?
        ''' <summary>
        ''' With a Boolean?, a plain If FeedbackActioned Then treats Nothing the same as False. Code
        ''' that must tell "not yet decided" from "no" has to test HasValue first.
        ''' </summary>
        Public FeedbackActioned As Boolean?
        Public FeedbackAction As String
        Public FeedbackActionHR As String
        Public CovidPassValid As Boolean
        Public LastUpdated As DateTime
        ''' <summary>
        ''' Three states are possible here: True, False and Nothing. This field follows the same
        ''' HasValue rule as FeedbackActioned when used in an If.
        ''' </summary>
        Public EvacAssistance As Boolean?
        ''' <summary>
        ''' Stores the NorleTra Passport Id of the user. If set to null then it is not linked
        ''' </summary>
        Public NorleTraPassportId As Guid?
    End Class
    ''' <summary>
    ''' Image is a String rather than a System.Drawing.Image, so the picture travels as text, and
    ''' turning it into an image object is left to the code that reads it.
    ''' </summary>
    Public Class PersonImage
        Public PersonID As String
        Public Image As String
    End Class
    ''' <summary>
    ''' Each number carries its own ContactID. When numbers are placed in
    ''' EmergencyContact.TelephoneNumber, nothing checks that their ContactID matches the owning
    ''' contact's ContactID.
    ''' </summary>
    Public Class ContactNumber
        Public ContactID As String
        Public TelephoneType As String
        Public TelephoneNumber As String
    End Class
    ''' <summary>
    ''' The short field names Address and Type are tied to the longer attribute strings, so code
    ''' that relies on those attributes sees names that differ from the ones written in VB here.
    ''' </summary>
    Public Class ContactEmail
        Public ContactID As String
        <DatabaseFieldName("EmailAddress")>
        Public Address As String
        <DatabaseFieldName("EmailType")>
        Public Type As String
    End Class

    ''' <summary>
    ''' The medical classes hold PersonID as an untagged String, unlike the visitor and DBS
    ''' identifiers, which are tagged with DbType.Guid. No Guid format is implied for these fields.
    ''' </summary>
    Public Class MedicalCondition
        Public MISID As String
        Public PersonID As String
        <DatabaseFieldName("Name")>
        Public ConditionName As String
        Public Description As String
    End Class

    Public Class MedicalNote
        Public PersonID As String
        Public Summary As String
        Public Note As String
        ''' <summary>
        ''' LastModifiedDate is a non-nullable Date, so a note that was never stamped shows the
        ''' minimum DateTime rather than Nothing.
        ''' </summary>
        Public LastModifiedDate As Date
        Public Status As String
    End Class

    Public Class MedicalEvent
        Public PersonID As String
        Public Type As String
        Public Description As String
        Public EventDate As DateTime
    End Class

    Public Class MedicalPractice
        Public PersonID As String
        Public Name As String
        Public Type As String
        Public HouseNo As String
        Public Street As String
        Public Town As String
        Public Postcode As String
        Public TelephoneNo As String
    End Class

    Public Class DietaryRequirements
        Public PersonID As String
        Public DietaryID As String
        Public Description As String
        Public Notes As String
    End Class
    ''' <summary>
    ''' Both lists start as Nothing, so calling Add on them before assigning a New List throws a
    ''' NullReferenceException. ParentalResponsibility and CourtOrder are enums whose value 0 is No.
    ''' A freshly created EmergencyContact therefore reports No for both, not Unknown, until they
    ''' are set.
    ''' </summary>
    Public Class EmergencyContact
        Public PersonID As String
        Public ContactID As String
        Public Title As String
        Public ContactName As String
        Public ParentalResponsibility As ParentalResponsibility
        Public Relationship As String
        ''' <summary>
        ''' Priority defaults to 0, and nothing here keeps priorities unique or ordered across one
        ''' person's contacts.
        ''' </summary>
        Public Priority As Integer
        Public TelephoneNumber As List(Of ContactNumber)
        Public EmailAddress As List(Of ContactEmail)
        Public CourtOrder As CourtOrder
    End Class
    ''' <summary>
    ''' The numbers do not follow declaration order: No is 0, Yes is 1 and Unknown is 2. Casting any
    ''' other integer to this enum, such as 5, succeeds without error and matches no named member.
    ''' </summary>
    Public Enum CourtOrder
        Yes = 1
        No = 0
        Unknown = 2
    End Enum
    ''' <summary>
    ''' Uses the same numbering as CourtOrder, so converting between the two keeps the number. For
    ''' example, CourtOrder.Unknown (2) becomes ParentalResponsibility.Unknown.
    ''' </summary>
    Public Enum ParentalResponsibility
        Yes = 1
        No = 0
        Unknown = 2
    End Enum

    ''' <summary>
    ''' SystemID is text, while CompanyID and EventID are Guid?, so an entry with no company or
    ''' event holds Nothing in those fields. Expected and LastActivityDate are non-nullable and read
    ''' as the minimum DateTime when unset.
    ''' </summary>
    Public Class VisitorQuickPick
        Public Name As String
        Public IsVisitor As Boolean
        Public SystemID As String
        Public CompanyID As Guid?
        Public EventID As Guid?
        Public LastActivity As String
        Public Expected As DateTime
        Public AllowVisitorMemory As Boolean
        Public LastActivityDate As DateTime

    End Class
    ''' <summary>
    ''' MinsLate is a String here but an Integer on PupilEvent and SessionMark, so moving values
    ''' between them needs a conversion. CInt on an empty string throws an InvalidCastException, so
    ''' empty text must be handled first.
    ''' </summary>
    Public Class LessonMark
        Public PupilID As String
        Public EventInstanceID As String
        Public AttendanceMark As String
        Public MinsLate As String
        Public Comment As String
    End Class

    ''' <summary>
    ''' WidgetData is a System.Data.DataTable and WidgetGrid is typed Object, so any grid object can
    ''' be stored here, and readers must cast it back to the type that was put in.
    ''' </summary>
    Public Class WidgetDataReturn
        Public WidgetData As DataTable
        Public WidgetGrid As Object
    End Class
    ''' <summary>
    ''' Pairs a person id with an image held as text. Nothing here checks that the text is valid for
    ''' its name.
    ''' </summary>
    Public Class MISImageKeypair
        Public PersonID As String
        Public Base64Image As String
    End Class
    ''' <summary>
    ''' Col is typed Object, so anything can be used as the column. SortKey is a plain Integer, and
    ''' no ordering is applied here.
    ''' </summary>
    Public Class NorleTraGridSort
        Public SortKey As Integer
        Public Col As Object
    End Class

    ''' <summary>
    ''' Bundles one visitor row with its activity list, custom answers and picture. All four start
    ''' as Nothing, and nothing checks that each activity's VisitorID or each answer's PersonID
    ''' matches BasicDetails.VisitorID.
    ''' </summary>
    Public Class ExtendedVisitorDetails
        Public BasicDetails As BasicVisitorDetails
        Public ActivityDetails As List(Of VisitorActivity)
        Public QuestionAnswers As List(Of CustomAnswers)
        Public Picture As VisitorImage
    End Class
    ''' <summary>
    ''' Neither bound is nullable, and nothing requires DateFrom to come before DateTo. A new
    ''' instance has both set to the minimum DateTime, which is a zero-length range.
    ''' </summary>
    Public Class NorleTraDateRange
        Public DateFrom As DateTime
        Public DateTo As DateTime
    End Class
    ''' <summary>
    ''' ActivityID is the field marked DatabasePrimaryKey. Because it is an Integer, an activity
    ''' that has not been saved reads 0 until an ID is assigned.
    ''' </summary>
    Public Class VisitorActivity
        <DatabasePrimaryKey>
        Public ActivityID As Integer
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public VisitorID As String
        Public Location As String
        Public ActivityType As String
        ''' <summary>
        ''' Time carries the attribute string "ActivityTime", which keeps the field name short while
        ''' tying it to a longer name.
        ''' </summary>
        <DatabaseFieldName("ActivityTime")>
        Public Time As DateTime
        Public Site As String
        Public Duration As Integer
        Public Recognised As Boolean
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public VisitorRecognisedId As String
        ''' <summary>
        ''' RecognisedConfidence is an Integer, so it holds only whole numbers. It sits beside
        ''' Recognised and VisitorRecognisedId without any rule linking their values.
        ''' </summary>
        Public RecognisedConfidence As Integer
        Public TimeToSignIn As Integer
        Public TimeToSignOut As Integer
        ''' <summary>
        ''' Indicates whether this activity is a NorleTra Passport Activity
        ''' </summary>
        Public NorleTraPassportEvent As Boolean
        ''' <summary>
        ''' Unique ID for this activity
        ''' </summary>
        Public NorleTraCloudActivityID As Guid
    End Class

    ''' <summary>
    ''' Describes one custom question. QuestionAnswers and QuickLinks are free text, QuestionIndex
    ''' defaults to 0, and Retired and LimitOncePerDay default to False.
    ''' </summary>
    Public Class CustomQuestions
        Public QuestionID As Integer
        Public QuestionName As String
        Public QuestionText As String
        Public QuestionType As String
        Public Required As Boolean
        Public IncludeInVisitorMemory As Boolean
        Public QuestionAnswers As String
        Public QuickLinks As String
        <DatabaseFieldName("QuestionActiveForVisitors")>
        Public ActiveForVisitors As Boolean
        Public QuestionInOut As String
        ''' <summary>
        ''' TimeFrom and TimeTo are full DateTime values tagged DbType.Time, so the attribute names
        ''' a time-only type while the field in memory still carries a date part.
        ''' </summary>
        <DatabaseFieldType(DbType.Time)>
        Public TimeFrom As DateTime
        <DatabaseFieldType(DbType.Time)>
        Public TimeTo As DateTime
        Public Retired As Boolean
        Public LimitOncePerDay As Boolean
        Public QuestionIndex As Integer
    End Class

    ''' <summary>
    ''' QuestionName and QuestionText are stored on each answer as well as on CustomQuestions. An
    ''' answer therefore keeps its own copy of the wording next to QuestionID, and nothing here
    ''' keeps the two in step.
    ''' </summary>
    Public Class CustomAnswers
        ''' <summary>
        ''' AnswerID is an Integer primary key, so new answers read 0 until assigned.
        ''' NorleTraCloudCustomAnswerID below is a non-nullable Guid and reads Guid.Empty when
        ''' unset.
        ''' </summary>
        <DatabasePrimaryKey>
        Public AnswerID As Integer
        <DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public PersonID As String
        Public QuestionID As Integer
        Public QuestionName As String
        Public QuestionText As String
        Public AnswerGiven As String
        ''' <summary>
        ''' Stores the NorleTraCloud primary key for this answer record
        ''' </summary>
        Public NorleTraCloudCustomAnswerID As Guid
    End Class
    Public Class CustomQA
        Public QuestionText As String
        Public AnswerText As String
    End Class

    ''' <summary>
    ''' The full image and the thumbnail are separate strings. Setting one does not fill the other.
    ''' </summary>
    Public Class VisitorImage
        <DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public VisitorID As String
        <DatabaseFieldName("ImageData")>
        Public Image As String
        Public Thumbnail As String
        Public SendToAnywhere As Boolean
    End Class
    Public Class VisitorSignature
        Public VisitorID As String
        Public Signature As String
    End Class
    Public Class VisitorComment
        Public VisitorID As String
        Public Comment As String
    End Class

    ''' <summary>
    ''' A name/value pair of strings with lower-case field names, unlike the otherwise identical
    ''' Settings class further down. The two are distinct types, so one cannot stand in for the
    ''' other.
    ''' </summary>
    Public Class SetSetting
        Public settingName As String
        Public settingValue As String
    End Class

    ''' <summary>
    ''' UserID is a non-nullable Guid, so a setting built without a user carries Guid.Empty rather
    ''' than Nothing.
    ''' </summary>
    Public Class UserSettings
        Public SettingName As String
        Public UserID As Guid
        Public SettingValue As String
    End Class

    ''' <summary>
    ''' Points is a String here but an Integer on AchivementInfo and CMBehaviourInfo, so moving
    ''' points between these types needs parsing. For example, "3" becomes 3, while empty text will
    ''' not convert with CInt.
    ''' </summary>
    Public Class NegativeBehaviourItem
        Public Comment As String
        Public EventDate As Date
        Public EventLocation As String
        Public NegativeOutcome As String
        Public NegativeType As String
        Public Points As String
        Public StaffID As String
        Public Status As String
        Public StudentID As String
        Public Subject As String
    End Class

    ''' <summary>
    ''' StudentID and StaffID are Strings here, while CMBehaviourInfo holds the same-named ids as
    ''' Integers.
    ''' </summary>
    Public Class AchivementInfo
        Public StudentID As String
        Public StaffID As String
        Public BehaviourType As String
        Public Subject As String
        Public Comment As String
        Public Points As Integer
        Public EventDate As Date
        Public PositiveOutcome As String
    End Class
    ''' <summary>
    ''' The date bounds are plain DateTime, so an unset bound reads as the minimum DateTime, not
    ''' Nothing. Inside this class the name CustomQuestions refers to the list field of
    ''' QuestionFilter, not to the class of the same name.
    ''' </summary>
    Public Class VisitorFilter
        Public DateTimeFrom As DateTime
        Public DateTimeTo As DateTime
        Public Name As String
        Public Company As String
        Public Visiting As String
        Public VehicleReg As String
        Public EventID As String
        Public AttendeeID As String
        Public Comments As String
        Public CustomQuestions As List(Of QuestionFilter)
    End Class
    ''' <summary>
    ''' A flattened, display-oriented visitor row. Picture and the first and last event fields are
    ''' text, and its feedback fields repeat the nullable layout of BasicVisitorDetails.
    ''' </summary>
    Public Class FullVisitorDetails
        Public ID As String
        Public Name As String
        Public Source As String
        Public Company As String
        Public Visiting As String
        Public VehicleReg As String
        Public CurrentStatus As String
        Public FirstSignInEvent As String
        Public LastSignOutEvent As String
        Public TimeToSignIn As Integer
        Public TimeToSignOut As Integer
        Public VisitingAutoSelected As Boolean
        Public LastActivity As String
        Public EventName As String
        Public Picture As String
        Public CompanyVisiting As String
        Public EmailAddress As String
        Public FeedbackSentDate As Date?
        Public FeedbackAverageRating As Double?
        Public Feedback As String
        Public FeedbackHR As String
        Public FeedbackComment As String
        Public FeedbackDate As Date?
        Public FeedbackActioned As Boolean?
        Public FeedbackAction As String
        Public FeedbackActionHR As String
    End Class
    ''' <summary>
    ''' QuestionID is a String here but an Integer on CustomQuestions, so matching a filter to its
    ''' question needs a conversion. For example, the text "7" has to be parsed to reach question 7.
    ''' </summary>
    Public Class QuestionFilter
        Public QuestionID As String
        Public Filter As String
    End Class

    ''' <summary>
    ''' SystemID is a Guid-tagged String. StartDate and EndDate carry the attribute strings
    ''' "ScanStartDate" and "ScanEndDate", and SatelliteID is Guid?, so a scan without a satellite
    ''' holds Nothing.
    ''' </summary>
    Public Class ScanInfo
        Public ScanID As String
        Public ScanType As String
        <DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public SystemID As String
        <DatabaseFieldName("ScanStartDate")>
        Public StartDate As Date
        <DatabaseFieldName("ScanEndDate")>
        Public EndDate As Date
        Public TrustID As String
        Public SatelliteID As Guid?
        Public DoorAccessToken As String
        ''' <summary>
        ''' True if there are outstanding records for this person which require a completion of a questionnaire
        ''' </summary>
        <NonPersistent>
        Public OutstandingQuestionnairesAgainstRecord As Boolean


    End Class
    ''' <summary>
    ''' LastSeen is a non-nullable Date, so an entry never seen shows the minimum DateTime.
    ''' </summary>
    Public Class QuickScan
        Public MacAddress As String
        Public LocID As String
        Public LastSeen As Date
        Public Licence As Boolean
    End Class


    ''' <summary>
    ''' Each part of a query element is separate: an entity name, an index, an operator as text and
    ''' a value as text. Nothing here limits which operators are allowed.
    ''' </summary>
    Public Class Queries
        Public EntityName As String
        Public EntityIndex As Integer
        Public EntityOp As String
        Public EntityValue As String
    End Class

    Public Class Watch
        Public WatchID As Integer
        Public Watcher As String
        Public Target As String
        Public TargetType As String
    End Class
    ''' <summary>
    ''' DetermineRecordState is given ForceToDisabled (value 1) by its initializer, so a contract
    ''' made with New and left alone carries ForceToDisabled. PupilEnrolmentDetails has no
    ''' initializer and starts at 0, which is ForceToEnabled.
    ''' </summary>
    Public Class StaffContractDetails
        Public ContractId As String
        Public DetermineRecordState As SetStaffRecordState = SetStaffRecordState.ForceToDisabled
        ''' <summary>
        ''' Both employment dates are Date?, so either can be left as Nothing. Nothing here checks
        ''' that the start comes before the end.
        ''' </summary>
        Public EmploymentStartDate As Date?
        Public EmploymentEndDate As Date?
    End Class
    Public Class PupilEnrolmentDetails
        Public DetermineRecordState As SetPupilRecordState
        Public EnrolmentStartDate As Date?
        Public EnrolmentEndDate As Date?
    End Class
    ''' <summary>
    ''' Main person record tagged with the table name "DBS". ID is its only field marked
    ''' DatabasePrimaryKey. EmploymentContract has no NonPersistent marker, whereas
    ''' PupilRecord.EnrolmentDetails does, and both lists start as Nothing.
    ''' </summary>
    <DatabaseTableName("DBS")>
    Public Class DBSRecord
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid), DatabasePrimaryKey>
        Public ID As String
        Public FirstName As String
        Public MiddleName As String
        Public Surname As String
        Public Title As String
        ''' <summary>
        ''' DOB is a non-nullable Date, so an unknown birth date reads as the minimum DateTime
        ''' rather than Nothing.
        ''' </summary>
        Public DOB As Date
        Public EmploymentContract As List(Of StaffContractDetails)
        Public Gender As String
        Public VisitorType As String
        ''' <summary>
        ''' The attribute string here is the same as the field name, so renaming StaffPosition would
        ''' leave the attribute value unchanged.
        ''' </summary>
        <DatabaseFieldName("StaffPosition")>
        Public StaffPosition As String
        <NonPersistent>
        Public CRBNumber As String
        Public RequiresBadge As Boolean
        Public RequiresDayBadge As Boolean
        Public Notes As String
        ''' <summary>
        ''' CarReg carries "VehicleReg", the same text that visitor and pre-booked records use as a
        ''' plain field name.
        ''' </summary>
        <DatabaseFieldName("VehicleReg")>
        Public CarReg As String
        Public Company As String
        ''' <summary>
        ''' BadgeType is an Integer here but a String on ExtendedPersonnelActions,
        ''' PersonnelTimeOnSite and SCRInfo, so copying between them needs a conversion.
        ''' </summary>
        Public BadgeType As Integer
        Public HouseNameNumber As String
        Public Address As String
        ''' <summary>
        ''' The attribute string differs from the field name only in letter case.
        ''' </summary>
        <DatabaseFieldName("Postcode")>
        Public PostCode As String
        Public County As String
        Public TimeCardRequired As Boolean
        Public MemberOfStaff As Boolean
        Public EnableRecord As Boolean
        Public ApiUser As Boolean
        Public EvacuationGroup As String
        Public EmailAddress As String
        Public MobileNumber As String
        Public PersonID As String
        <DatabaseFieldName("DBSImage")>
        Public Image As String
        Public MISID As String
        Public SiteId As String
        Public TakePhotoOnSignIn As Boolean
        Public UpdateCodeOnSignIn As Boolean
        Public ManualImportID As String
        ''' <summary>
        ''' HasPhoto is NonPersistent and is a separate field. Nothing in this class derives it from
        ''' whether Image holds text.
        ''' </summary>
        <NonPersistent>
        Public HasPhoto As Boolean
        ''' <summary>
        ''' The last-activity fields carry attribute strings ending in Type, DateTime and Location
        ''' (see also LastEventLocation below), while the fields themselves use shorter names.
        ''' </summary>
        <DatabaseFieldName("LastActivityType")>
        Public LastActivity As String
        <DatabaseFieldName("LastActivityDateTime")>
        Public LastActivityDate As Date
        Public TrustID As String
        Public ADUserName As String
        ''' <summary>
        ''' CRBCheckLastRequest is NonPersistent and Date?, so it stays Nothing unless the code
        ''' filling the record sets it.
        ''' </summary>
        <NonPersistent>
        Public CRBCheckLastRequest As Date?
        Public Department As String
        Public Active As Boolean
        Public Resident As Boolean
        Public LastDisabledBy As String
        Public LastDisabledReason As String
        ''' <summary>
        ''' CreatedDate, LastUpdated and DisabledDate cannot be Nothing. A record that was never
        ''' disabled still holds a DisabledDate, and that value is the minimum DateTime if it was
        ''' never touched.
        ''' </summary>
        Public CreatedDate As DateTime
        Public LastUpdated As DateTime
        Public DisabledDate As DateTime
        <DatabaseFieldName("LastActivityLocation")>
        Public LastEventLocation As String


        Public StartDate As Date?
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public LineManager As String
        ''' <summary>
        ''' SatelliteName is NonPersistent while SatelliteID below is not, so only the id is tagged
        ''' for storage and the name has to be filled separately.
        ''' </summary>
        <NonPersistent>
        Public SatelliteName As String
        Public SatelliteID As Guid?
        Public SyncToAll As Boolean
        Public SyncToCentral As Boolean
        Public HideFromScreen As Boolean
        ''' <summary>
        ''' CompanyId (lower-case d) carries "CompanyID", matching the spelling that other classes
        ''' use as a field name.
        ''' </summary>
        <DatabaseFieldName("CompanyID")>
        Public CompanyId As Guid?
        Public DoorAccessID As String
        Public RequiresAuthorisation As Boolean
        Public LastConfirmation As Date
        Public LastConfirmationStatus As Boolean
        ''' <summary>
        ''' LastArrivalDate and LastSatelliteId are nullable, so a person who has never arrived
        ''' holds Nothing in both. LastConfirmation is a plain Date and has no such unset state.
        ''' </summary>
        Public LastArrivalDate As Date?
        Public LastSatelliteId As Guid?
        Public LastSatelliteName As String
        ''' <summary>
        ''' Stores a ThirdPartyDoorAccessId if Norletra is being used to facilitate access (usually just pupils are going to use an access system like this)
        ''' </summary>
        Public ThirdPartyDoorAccessId As String
        ''' <summary>
        ''' EvacAssistance is Boolean?, and a plain If treats Nothing as False.
        ''' AskEvacAssistanceQuestion below is nullable in the same way.
        ''' </summary>
        Public EvacAssistance As Boolean?
        ''' <summary>
        ''' If checked then the evac assistance question will be asked on sign in
        ''' </summary>
        Public AskEvacAssistanceQuestion As Boolean?
    End Class

    ''' <summary>
    ''' CheckID is an Integer and DBSID is a Guid-tagged String that ties the check to a DBSRecord.
    ''' Expires is non-nullable, so a check with no expiry still reads the minimum DateTime.
    ''' </summary>
    Public Class DBSChecks
        Public CheckID As Integer
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public DBSID As String
        Public CheckType As String
        Public RequestDate As Date
        Public DateChecked As Date
        Public ReferenceNumber As String
        Public DocumentNumber As String
        Public CheckedBy As String
        Public Notes As String
        Public MISID As String
        Public Expires As Date
        Public RecheckPending As Boolean
        Public IsCompany As Boolean
        ''' <summary>
        ''' The internalise NorleTraCloud ID of this record
        ''' </summary>
        Public NorleTraCloudId As Guid?
    End Class
    ''' <summary>
    ''' Flattens a person's details and one check into a single row, so one person with three checks
    ''' gives three rows repeating the person's fields.
    ''' </summary>
    Public Class IndividualCheck
        Public DBSID As String
        Public FirstName As String
        Public Surname As String
        Public Position As String
        Public DOB As Date
        Public StaffMember As Boolean
        Public EMail As String
        Public LastActivity As Date
        Public LastActivityType As String
        Public Enabled As Boolean
        Public LastDisabledBy As String
        Public LastDisabledReason As String
        Public DisabledDate As Date
        Public Company As String
        Public CheckID As Integer
        Public CheckType As String
        Public RequestDate As Date
        Public DateChecked As Date
        Public ReferenceNumber As String
        Public DocumentNumber As String
        Public CheckedBy As String
        Public Notes As String
        Public MISID As String
        Public Expires As Date
        Public RecheckPending As Boolean
        ''' <summary>
        ''' CalculatedExpiry, ExpiryReason, IsExpired, InDangerOfExpiry and WarningMessage are
        ''' ordinary fields. Nothing in this type computes them from Expires or the Check settings,
        ''' so they hold whatever the code filling the row set.
        ''' </summary>
        Public CalculatedExpiry As Date
        Public ExpiryReason As String
        Public IsExpired As Boolean
        Public CheckOwnersEMail As String
        Public InDangerOfExpiry As Boolean
        Public WarningMessage As String
        Public SatelliteName As String
    End Class
    ''' <summary>
    ''' Describes one check type. CheckID here is a String, while DBSChecks.CheckID is an Integer,
    ''' and none of the fields in this class carry attributes.
    ''' </summary>
    Public Class Check
        Public CheckID As String
        Public CheckName As String
        Public Description As String
        ''' <summary>
        ''' The three day counts are Integers that default to 0, so an unset count and a zero-day
        ''' count look the same.
        ''' </summary>
        Public AverageCompletionTime As Integer
        Public DaysToExpiryFromIssue As Integer
        Public DaysToExpiryFromCheck As Integer
        Public DaysToExpiryFromAbsent As Integer
        Public RequiredByAllStaff As Boolean
        Public RequiredByAllNonStaff As Boolean
        Public DisableExpiredRecords As Boolean
        Public SafeguardingIssue As Boolean
        Public ResponsibleStaffMember As String
        Public NotifyOwner As Boolean
        Public NotifyAffectedPerson As Boolean
        ''' <summary>
        ''' The tallies are plain Integers stored on the object. Nothing here recomputes them when
        ''' checks change.
        ''' </summary>
        Public TotalChecks As Integer
        Public Missingchecks As Integer
        Public ExpiredChecks As Integer
        Public RecentlyDisabledChecks As Integer
        Public ChecksExpiringSoon As Integer
        Public ChecksInDanger As Integer
        ''' <summary>
        ''' TileBack holds a System.Drawing.Bitmap object in memory. This class gives it no
        ''' NonPersistent marker.
        ''' </summary>
        Public TileBack As Bitmap
        Public DisallowCompanySignInOnExpiry As Boolean
    End Class
    Public Class DBSAvailableCustomField
        Public ID As Integer
        Public CustomFieldName As String
    End Class

    ''' <summary>
    ''' DBSID carries the ListIndex marker as well as the Guid attributes. It is the only field in
    ''' the file with ListIndex.
    ''' </summary>
    <DatabaseTableName("DBSCustomFields")>
    Public Class DBSCustomField
        Public ID As Integer
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid), ListIndex>
        Public DBSID As String
        Public CustomFieldName As String
        ''' <summary>
        ''' Value is free text whatever kind of field CustomFieldName names, so any typed meaning is
        ''' applied by whoever reads it.
        ''' </summary>
        Public Value As String
        ''' <summary>
        ''' Stores the NorleTraCloud ID which tracks this custom field
        ''' </summary>
        Public NorleTraCloudCustomFieldID As Guid?
    End Class
    ''' <summary>
    ''' LastActivity and LastActivityDate repeat fields that DBSRecord already has under
    ''' BasicDetails. Nothing here keeps the two copies in step, and UserInfo may be Nothing.
    ''' </summary>
    Public Class DBSExtendedRecord
        Public BasicDetails As DBSRecord
        Public ScanID As String
        Public DBSChecks As List(Of DBSChecks)
        Public CustomFields As List(Of DBSCustomField)
        Public UserInfo As NorleTraUser
        Public LastActivity As String
        Public LastActivityDate As Date
    End Class

    ''' <summary>
    ''' Tagged with the table name "DBSEvents". EventID is the Integer primary key, and DBSID and
    ''' ClubID are Guid-tagged Strings.
    ''' </summary>
    <DatabaseTableName("DBSEvents")>
    Public Class DBSEvent
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public DBSID As String
        <DatabasePrimaryKey>
        Public EventID As Integer
        Public EventDateTime As Date
        Public EventType As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public ClubID As String
        Public Reason As String
        Public CustomQuestion As String
        Public CustomAnswer As String
        Public Visiting As String
        Public VehicleReg As String
        Public VisitingId As Guid?
        ''' <summary>
        ''' Site carries "SiteID" and is marked NonNullable. As a String it is still Nothing on a
        ''' new instance, so the marker on its own supplies no value.
        ''' </summary>
        <DatabaseFieldName("SiteID")>
        <NonNullable>
        Public Site As String
        <DatabaseFieldName("LocID")>
        Public Loc As String
        Public DBSImage As String
        ''' <summary>
        ''' Duration is an Integer, which can never be Nothing in VB. The NonNullable marker here
        ''' only matters to code that reads the attribute.
        ''' </summary>
        <NonNullable>
        Public Duration As Integer
        <DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public GroupID As String
        ''' <summary>
        ''' LocalDBEventID is a separate Integer from the primary key EventID, and both default to
        ''' 0.
        ''' </summary>
        Public LocalDBEventID As Integer
        Public SatelliteID As Guid?
        ''' <summary>
        ''' SatelliteLocation carries both a column name and NonPersistent. This is the only field
        ''' in the file with that combination.
        ''' </summary>
        <DatabaseFieldName("SatelliteName"), NonPersistent>
        Public SatelliteLocation As String
        Public IdentityValidated As Boolean
        ''' <summary>
        ''' Longitude and Latitude are text here but Double on Destination, so converting between
        ''' them needs parsing.
        ''' </summary>
        Public Longitude As String
        Public Latitude As String
        Public RemoteLocationAddress As String
        Public HasRemoteLocation As Boolean
        Public NorleTraPassportEvent As Boolean
        Public NorleTraPassportId As Guid?
        Public NorleTraCloudDbsEventID As Guid?
    End Class


    ''' <summary>
    ''' Pairs one DBSRecord with its events. Events starts as Nothing, and nothing checks that each
    ''' event's DBSID matches BasicDetails.ID.
    ''' </summary>
    Public Class DBSActivity
        Public BasicDetails As DBSRecord
        Public Events As List(Of DBSEvent)
    End Class

    ''' <summary>
    ''' Flattens DBS details and one event into a single row, so each event repeats the person's
    ''' fields. BadgeType is text here, unlike the Integer on DBSRecord.
    ''' </summary>
    Public Class ExtendedPersonnelActions
        'DBS Info
        Public ID As String
        Public FirstName As String
        Public MiddleName As String
        Public Surname As String
        Public Title As String
        Public DOB As Date
        Public Gender As String
        Public VisitorType As String
        Public StaffPosition As String
        Public CRBNumber As String
        Public RequiresBadge As Boolean
        Public RequiresDayBadge As Boolean
        Public Notes As String
        Public CarReg As String
        Public Company As String
        Public BadgeType As String
        Public HouseNameNumber As String
        Public Address As String
        Public PostCode As String
        Public County As String
        Public TimeCardRequired As Boolean
        Public MemberOfStaff As Boolean
        Public EnableRecord As Boolean
        Public ApiUser As Boolean
        Public EvacuationGroup As String
        Public EmailAddress As String
        Public MobileNumber As String
        ' Event Info
        Public ScanID As String
        Public EventDateTime As Date
        Public EventType As String
        Public Reason As String
        Public CustomQuestion As String
        Public CustomAnswer As String
        Public SiteID As String
        ''' <summary>
        ''' LocID is an Integer here, while DBSEvent stores its location as the String Loc, so
        ''' copying from an event needs a conversion.
        ''' </summary>
        Public LocID As Integer
        Public Duration As Integer
        Public GroupID As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public ClubID As String
        Public TrustID As String
        'Departmental information
        Public Department As String
        Public Resident As Boolean
        Public LastDisabledBy As String
        Public LastDisabledReason As String
        Public DisabledDate As Date
        Public LastEventLocation As String

    End Class
    ''' <summary>
    ''' TimeOnSite is an Integer beside ActivityDate, one value per row. Nothing here says how it is
    ''' totalled.
    ''' </summary>
    Public Class PersonnelTimeOnSite
        Public ID As String
        Public FirstName As String
        Public MiddleName As String
        Public Surname As String
        Public DOB As Date
        Public Gender As String
        Public VisitorType As String
        Public StaffPosition As String
        Public CRBNumber As String
        Public RequiresBadge As Boolean
        Public Notes As String
        Public CarReg As String
        Public Company As String
        Public BadgeType As String
        Public HouseNameNumber As String
        Public Address As String
        Public PostCode As String
        Public County As String
        Public TimeCardRequired As Boolean
        Public MemberOfStaff As Boolean
        Public EnableRecord As Boolean
        Public ApiUser As Boolean
        Public EvacuationGroup As String
        Public EmailAddress As String
        Public MobileNumber As String
        Public TrustID As String
        Public ActivityDate As Date
        Public TimeOnSite As Integer
    End Class

    ''' <summary>
    ''' Tagged with the table name "Pupils". PupilID is a Guid-tagged String, and it is not marked
    ''' DatabasePrimaryKey in this class.
    ''' </summary>
    <DatabaseTableName("Pupils")>
    Public Class PupilRecord
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public PupilID As String
        Public UPN As String
        ''' <summary>
        ''' FirstName carries "Forename" and DateOfBirth below carries "DOB", so the attribute
        ''' strings differ from the VB field names.
        ''' </summary>
        <DatabaseFieldName("Forename")>
        Public FirstName As String
        Public Surname As String
        Public Form As String
        Public Year As String
        Public FormID As String
        Public YearID As String
        Public House As String
        <DatabaseFieldName("DOB")>
        Public DateOfBirth As Date
        Public PersonID As String
        Public AdmissionsNumber As String
        Public RecordEnabled As Boolean
        Public SiteId As String
        ''' <summary>
        ''' The attribute string differs from the field name only in the case of the letter i.
        ''' </summary>
        <DatabaseFieldName("UpdateCodeOnSignIn")>
        Public UpdateCodeOnSignin As Boolean
        ''' <summary>
        ''' Both preferred-name fields are marked NonNullable yet start as Nothing, so code creating
        ''' a pupil must assign them, for example an empty string, for the marker to be met.
        ''' </summary>
        <NonNullable>
        Public PreferredFirstname As String
        <NonNullable>
        Public PreferredSurname As String
        ''' <summary>
        ''' EnrolmentDetails is NonPersistent and starts as Nothing. SetPupilRecordState values
        ''' inside it default to ForceToEnabled unless set.
        ''' </summary>
        <NonPersistent>
        Public EnrolmentDetails As List(Of PupilEnrolmentDetails)
        Public ExcludeFromFrontScreen As Boolean
        ''' <summary>
        ''' The last-activity fields carry "EventType", "EventDateTime" and "EventLocation", the
        ''' same names that PupilEvent uses as its own field names.
        ''' </summary>
        <DatabaseFieldName("EventType")>
        Public LastActivity As String
        <DatabaseFieldName("EventDateTime")>
        Public LastActivityDate As Date
        <DatabaseFieldName("EventLocation")>
        Public LastActivityLocation As String
        Public BaseGroupID As String
        Public TrustID As String
        Public Resident As Boolean
        ''' <summary>
        ''' Seven per-day strings, one per weekday. They are independent, so filling Monday leaves
        ''' the others as Nothing.
        ''' </summary>
        Public MondayDM As String
        Public TuesdayDM As String
        Public WednesdayDM As String
        Public ThursdayDM As String
        Public FridayDM As String
        Public SaturdayDM As String
        Public SundayDM As String
        ''' <summary>
        ''' Each mark has its own Date? stamp, so a mark can exist with no time recorded, or a time
        ''' with no mark, and nothing links the two.
        ''' </summary>
        Public AMMark As String
        Public AMMarkDateTime As Date?
        Public PMMark As String
        Public PMMarkDateTime As Date?
        ''' <summary>
        ''' Stores a ThirdPartyDoorAccessId if Norletra is being used to facilitate access 
        ''' </summary>
        Public ThirdPartyDoorAccessId As String
        Public EmailAddress As String
    End Class
    ''' <summary>
    ''' Active is an Integer rather than a Boolean, so any number can be stored and no value is
    ''' mapped to on or off here.
    ''' </summary>
    Public Class DMMealType
        Public ID As String
        Public DMCode As String
        Public DMDescription As String
        Public Active As Integer
        Public MISID As String
        Public MealID As String
    End Class

    ''' <summary>
    ''' The pattern's StartDate and EndDate are non-nullable, so an open-ended pattern cannot hold
    ''' Nothing for EndDate.
    ''' </summary>
    Public Class PupilDietaryPattern
        Public PersonID As String
        Public StartDate As Date
        Public EndDate As Date
        Public MondayMealChoice As String
        Public TuesdayMealChoice As String
        Public WednesdayMealChoice As String
        Public ThursdayMealChoice As String
        Public FridayMealChoice As String
        Public SaturdayMealChoice As String
        Public SundayMealChoice As String
    End Class



    ''' <summary>
    ''' All descriptive fields are free text. The inline comments list expected values, but nothing
    ''' limits Type or Status to them.
    ''' </summary>
    Public Class Guide
        Public ID As String
        Public Name As String
        Public Description As String
        Public Type As String ' SOP/Slideshow
        Public Tags As String
        Public LastUpdateBy As String 'Name 
        Public LastUpdate As Date
        Public Status As String 'Published/Draft
        Public PDFName As String
        Public VideoPath As String
        Public Style As String
    End Class
    ''' <summary>
    ''' Quantity defaults to 0 and ExpiryDate to the minimum DateTime when unset.
    ''' </summary>
    Public Class Lic
        Public ID As String
        Public LicenceDescription As String
        Public ExpiryDate As Date
        Public Quantity As Integer
        Public AnywhereID As String
    End Class
    ''' <summary>
    ''' A pupil row with attendance tallies added. The counters are stored Integers, not computed
    ''' from events in this class.
    ''' </summary>
    Public Class PupilMetrics
        <DisplayType(GetType(String))>
        Public PupilID As String
        Public UPN As String
        Public FirstName As String
        Public Surname As String
        Public Form As String
        Public Year As String
        Public House As String
        Public DateOfBirth As Date
        Public PersonID As String
        Public AdmissionsNumber As String
        Public RecordEnabled As Boolean
        Public SiteId As String
        Public UpdateCodeOnSignin As Boolean
        Public PreferredFirstname As String
        Public PreferredSurname As String
        Public ExcludeFromFrontScreen As Boolean
        Public LastActivity As String
        Public LastActivityDate As Date
        Public BaseGroupID As String
        Public LateArrivals As Integer
        Public EarlyLeaves As Integer
        Public ClubAttendances As Integer
        Public GroupAttendances As Integer
        Public TotalMinsLate As Integer
        Public LocID As String
    End Class

    ''' <summary>
    ''' Tagged with the table name "PupilEvent". EventID is the Integer primary key, while PupilID,
    ''' GroupTrackingID and ClubID are Guid-tagged Strings.
    ''' </summary>
    <DatabaseTableName("PupilEvent")>
    Public Class PupilEvent

        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public PupilID As String
        <DatabasePrimaryKey>
        Public EventID As Integer
        Public EventDateTime As Date
        Public EventType As String
        Public Reason As String
        Public CustomQuestion As String
        Public CustomAnswer As String
        Public Mark As String
        Public Comment As String
        Public MinsLate As Integer
        ''' <summary>
        ''' MarkWritten, IgnoreMark and AutoWriteMark all default to False. A new event therefore
        ''' reads as unwritten, not ignored and not auto-written.
        ''' </summary>
        Public MarkWritten As Boolean
        Public Session As String
        Public IgnoreMark As Boolean
        Public AutoWriteMark As Boolean
        ''' <summary>
        ''' MarkDateTime is a plain Date here, while PupilRecord's mark stamps are Date?, so an
        ''' unwritten mark shows the minimum DateTime.
        ''' </summary>
        Public MarkDateTime As Date
        Public UserID As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public GroupTrackingID As String
        Public LocID As String
        Public SiteID As String ' A copy of where the pupil came from. 
        Public IncidentID As String
        Public PupilImage As String
        Public Duration As Integer
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public ClubID As String
        Public GroupActivityId As String
        Public IdentityValidated As Boolean
        ''' <summary>
        ''' Selected is NonPersistent here, but the same field on ExtendedPupil has no marker.
        ''' </summary>
        <NonPersistent>
        Public Selected As Boolean
        ''' <summary>
        ''' Inside this class, an unqualified Exception refers to this Boolean field, so code here
        ''' that means the System.Exception type must qualify it.
        ''' </summary>
        Public Exception As Boolean
        Public MISResponse As String
        Public MISFailed As Boolean
        Public DinnerCode As String
        Public GuardianID As String
        Public GuardianName As String
        ''' <summary>
        ''' Indicates whether this activity is a NorleTra Passport Activity
        ''' </summary>
        Public NorleTraPassportEvent As Boolean
        Public NorleTraPassportId As Guid?
        Public Location As String

        ''' <summary>
        ''' This cloud activity id is Guid? here but a plain Guid on VisitorActivity, so the unset
        ''' value is Nothing here and Guid.Empty there.
        ''' </summary>
        Public NorleTraCloudActivityID As Guid?
        Public Source As String
    End Class
    ''' <summary>
    ''' Flattens a pupil and one event into a single row. Several fields match PupilRecord and
    ''' PupilEvent by name, but this class has no table name and few attributes of its own.
    ''' </summary>
    Public Class ExtendedPupil
        <DisplayType(GetType(String))>
        Public PupilID As String
        Public UPN As String
        Public FirstName As String
        Public Surname As String
        Public Form As String
        Public Year As String
        Public House As String
        Public DateOfBirth As Date
        Public PersonID As String
        Public AdmissionsNumber As String
        Public RecordEnabled As Boolean
        Public SiteId As String
        Public UpdateCodeOnSignin As Boolean
        Public PreferredFirstname As String
        Public PreferredSurname As String
        <NonPersistent>
        Public EnrolmentDetails As List(Of PupilEnrolmentDetails)
        Public ExcludeFromFrontScreen As Boolean
        Public LastActivity As String
        Public LastActivityDate As Date
        Public BaseGroupID As String
        Public Resident As Boolean
        Public MondayDM As String
        Public TuesdayDM As String
        Public WednesdayDM As String
        Public ThursdayDM As String
        Public FridayDM As String
        Public SaturdayDM As String
        Public SundayDM As String

        'Events Table Info
        Public EventID As Integer
        Public EventDateTime As Date
        Public EventType As String
        Public Reason As String
        Public CustomQuestion As String
        Public CustomAnswer As String
        Public Mark As String
        Public Comment As String
        Public MinsLate As Integer
        Public MarkWritten As Boolean
        Public Session As String
        Public IgnoreMark As Boolean
        Public AutoWriteMark As Boolean
        Public MarkDateTime As Date
        Public UserID As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public GroupTrackingID As String
        Public LocID As String
        Public IncidentID As String
        Public PupilImage As String
        Public Status As String
        Public DinnerCode As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public ClubID As String
        ''' <summary>
        ''' GroupActivityID here carries the Guid attributes and a capital D, while
        ''' PupilEvent.GroupActivityId has neither, so code matching names must allow for the
        ''' difference.
        ''' </summary>
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public GroupActivityID As String
        Public IdentityValidated As Boolean
        Public Selected As Boolean
        Public Exception As Boolean
        Public MISResponse As String
        Public MISFailed As Boolean
        Public ThirdPartyDoorAccessId As String
        Public EmailAddress As String
        Public Source As String

    End Class
    ''' <summary>
    ''' PupilId is a non-nullable Guid, so an association built without a pupil holds Guid.Empty.
    ''' </summary>
    Public Class PassportPupilAssociationDetails
        Public GuardianId As String
        Public GuardianName As String
        Public PupilId As Guid
    End Class
    ''' <summary>
    ''' IncidentID is a Guid-tagged String, while PersonID is untagged text paired with PersonType.
    ''' </summary>
    Public Class Incident
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public IncidentID As String
        Public PersonType As String
        Public PersonID As String
        ''' <summary>
        ''' The attribute string differs from the field name only in the case of the letter t.
        ''' </summary>
        <DatabaseFieldName("IncidentDateTime")>
        Public IncidentDatetime As Date
        Public IncidentType As String
        Public ContactName As String
        Public IncidentLocation As String
        Public FirstAidRequired As Boolean
        Public FirstAidAdministeredBy As String
        Public WitnessedBy As String
        Public CompletedBy As String
        Public Comments As String
        Public PrivateComments As String
        ''' <summary>
        ''' The guardian and outcome flags are independent Booleans. Nothing stops both
        ''' ParentGuardianContacted and GuardianCouldNotBeContacted from being True at once.
        ''' </summary>
        Public ParentGuardianContacted As Boolean
        Public ParentGuardianName As String
        Public GuardianCouldNotBeContacted As Boolean
        Public RemainedOnSite As Boolean
        Public CollectedFromSite As Boolean
        Public RequiredMedicalAttention As Boolean
        Public SiteID As String
        Public ScanCode As String
        Public RequiresScanCode As Boolean
    End Class
    ''' <summary>
    ''' Group and membership rows both use String ids. A pupil in several groups appears as several
    ''' PupilGroupMember rows.
    ''' </summary>
    Public Class PupilGroup
        Public GroupID As String
        Public GroupName As String
        Public GroupDesc As String
        Public Enabled As Boolean
    End Class
    Public Class PupilGroupMember
        Public GroupID As String
        Public PupilID As String
    End Class
    Public Class MedConditions
        Public ConditionID As String
        Public Shortcode As String
        Public Description As String
    End Class

    ''' <summary>
    ''' ReceivedOn is non-nullable, so a condition with no received date reads the minimum DateTime.
    ''' </summary>
    Public Class PupilMedConditions
        Public PupilID As String
        Public ConditionID As String
        Public ReceivedOn As Date
    End Class

    ''' <summary>
    ''' Latitude and Longitude are Doubles that default to 0.0, so an unset destination sits at the
    ''' real coordinate 0, 0 rather than reading as missing.
    ''' </summary>
    Public Class Destination

        Public DestinationID As String
        Public DestinationName As String
        Public DestinationDescription As String
        Public MapImage As String
        Public DriveTime As Integer
        Public Latitude As Double
        Public Longitude As Double
        Public SiteID As String
        Public Enabled As Boolean
    End Class
    ''' <summary>
    ''' DateOut and DateIn are non-nullable, while EndDate is Date?, so only the end of the activity
    ''' can be left as Nothing.
    ''' </summary>
    Public Class GroupTrackingActivity
        Public ActivityID As String
        Public GroupID As String
        Public DestinationID As String
        Public PersonnelID As String
        Public DateOut As Date
        Public DateIn As Date
        Public EndDate As Date?
    End Class

    ''' <summary>
    ''' The signed-out and signed-in counts are stored values. Nothing in this class keeps them
    ''' consistent with individual events.
    ''' </summary>
    Public Class TrackingSummary
        Public ActivityID As String
        Public GroupID As String
        Public PupilsSignedOut As Integer
        Public PupilsSignedIn As Integer
        Public DestinationID As String
    End Class
    Public Class Settings
        Public SettingName As String
        Public SettingValue As String
    End Class

    ''' <summary>
    ''' Permission flags are separate Booleans that all default to False, so a new user object
    ''' grants nothing until flags are set. None of the flags implies another in this class.
    ''' </summary>
    Public Class NorleTraUser
        ''' <summary>
        ''' errorStr is NonPersistent and travels with the user object in memory only as far as the
        ''' markers go.
        ''' </summary>
        <NonPersistent>
        Public errorStr As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public DBSID As String
        Public Password As String
        Public Sites As String
        Public ReadVisitors As Boolean
        Public WriteVisitors As Boolean
        Public ReadStaff As Boolean
        Public WriteStaff As Boolean
        Public BasicDBSRead As Boolean
        Public FullDBSRead As Boolean
        Public WriteDBS As Boolean
        Public ReadPupils As Boolean
        Public WritePupilEvents As Boolean
        Public WritePupils As Boolean
        Public BasicEventManagement As Boolean
        Public FullEventManagement As Boolean
        Public MISManager As Boolean
        Public ClubManager As Boolean
        Public ReportManager As Boolean
        Public ConsoleAccess As Boolean
        Public StaffApp As Boolean
        Public EvacApp As Boolean
        Public SystemAdministrator As Boolean
        Public ClassMark As Boolean
        Public ClubReg As Boolean
        Public RoomBooking As Boolean
        Public SchoolAudit As Boolean
        ''' <summary>
        ''' The three change-code fields are all NonPersistent. ChangeCodeDate is a plain Date and
        ''' shows the minimum DateTime until set.
        ''' </summary>
        <NonPersistent>
        Public ChangeCode As String
        <NonPersistent>
        Public ChangeCodeDate As Date
        <NonPersistent>
        Public ChangeCodeGUID As String
        Public RoomBookingManager As Boolean
        Public RoomBookingUser As Boolean
        Public AuditRole As String


    End Class

    ''' <summary>
    ''' Links one rejected local id to the central records that conflict with it. CentralRecords
    ''' starts as Nothing.
    ''' </summary>
    Public Class CentralRejectedRecord
        ''' <summary>
        ''' The Id of the record which has been rejected locally
        ''' </summary>
        Public LocalRecordId As Guid
        ''' <summary>
        ''' The conflicting records from the central server
        ''' </summary>
        ''' <returns></returns>
        Public CentralRecords As List(Of CentralConflictRecord)
        Public RejectedReason As String
    End Class
    ''' <summary>
    ''' Id is a non-nullable Guid and SatelliteId is nullable, so a conflict from no satellite holds
    ''' Nothing there.
    ''' </summary>
    Public Class CentralConflictRecord
        ''' <summary>
        ''' The Id of the record causing the conflict
        ''' </summary>
        Public Id As Guid
        Public Name As String
        Public Position As String
        Public Email As String
        Public DOB As Date
        Public SatelliteId As Guid?
    End Class

    ''' <summary>
    ''' Groups the sign-in details as plain strings. Any of them may be Nothing, and nothing here
    ''' requires a particular combination.
    ''' </summary>
    Public Class AuthDetails
        Public EmailAddress As String
        Public Password As String
        Public PartnerID As String
        Public Token As String
        Public DBSID As String
    End Class
    ''' <summary>
    ''' DateOfBirth is text here, unlike the Date fields on PupilRecord, so it must be parsed before
    ''' any date arithmetic.
    ''' </summary>
    Public Class StudentInfo
        Public UPN As String
        Public FirstName As String
        Public Surname As String
        Public YearGroup As String
        Public FormGroup As String
        Public PersonID As String
        Public DateOfBirth As String
        Public AdditionalInfo As String
    End Class
    ''' <summary>
    ''' Same fields as the CRMasterAuth structure near the end of the file, but as a class, so
    ''' copies share one object instead of duplicating fields.
    ''' </summary>
    Public Class MasterAuth
        Public AuthOK As Boolean
        Public StudentAccess As Boolean
        Public VisitorAccess As Boolean
        Public StaffAccess As Boolean
        Public StaffUpload As Boolean
        Public StudentUpload As Boolean
    End Class
    ''' <summary>
    ''' Tagged with the table name "Clubs". ClubID is a Guid-tagged String, and Name carries
    ''' "ClubName".
    ''' </summary>
    <DatabaseTableName("Clubs")>
    Public Class Club
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public ClubID As String
        <DatabaseFieldName("ClubName")>
        Public Name As String
        Public Description As String
        Public Owner As String
        Public StartDt As Date
        Public EndDt As Date
        ''' <summary>
        ''' The Boolean flags here are tagged DisplayType(Boolean) with
        ''' DatabaseFieldType(DbType.Int32), so the declared storage type is an integer while the
        ''' field stays a Boolean.
        ''' </summary>
        <DisplayType(GetType(Boolean)), DatabaseFieldType(DbType.Int32)>
        Public ShowOnScreen As Boolean
        <DisplayType(GetType(Boolean)), DatabaseFieldType(DbType.Int32)>
        Public AllowPrebookedOnly As Boolean
        Public SiteID As String
        ''' <summary>
        ''' The custom-question fields are Strings tagged DbType.Int32, so the text they hold is
        ''' expected to be a whole number wherever that attribute is applied.
        ''' </summary>
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Int32)>
        Public SignInCustomQuestion As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Int32)>
        Public SignOutCustomQuestion As String
        Public RecurrenceID As String
        <DisplayType(GetType(Boolean)), DatabaseFieldType(DbType.Int32)>
        Public IsCancelled As Boolean
    End Class

    ''' <summary>
    ''' A recurring club with Recurrence as free text and a non-nullable RecurrenceEnd. This class
    ''' has no attributes, unlike Club.
    ''' </summary>
    Public Class RecurringClub
        Public ID As String
        Public Name As String
        Public Description As String
        Public Owner As String
        Public StartDt As Date
        Public EndDt As Date
        Public ShowOnScreen As Boolean
        Public AllowPrebookedOnly As Boolean
        Public SiteID As String
        Public SignInCustomQuestion As String
        Public SignOutCustomQuestion As String
        Public Recurrence As String
        Public RecurrenceEnd As Date
    End Class
    ''' <summary>
    ''' Tagged with the table name "ClubMembers". PupilDetails and Actions have no NonPersistent
    ''' marker, and both start as Nothing.
    ''' </summary>
    <DatabaseTableName("ClubMembers")>
    Public Class ClubMember
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public PupilID As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public ClubID As String
        Public LastEvent As String
        Public LastEventDate As Date
        Public PupilDetails As PupilRecord
        Public Actions As List(Of ClubActions)
    End Class
    Public Class ClubActions
        Public ActionID As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public ClubID As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public PupilID As String
        Public ActivityType As String
        Public ActivityDate As Date
    End Class

    ''' <summary>
    ''' EventDate and EventTime are both full DateTime values, so the date part and the time part
    ''' can disagree, and nothing combines them here.
    ''' </summary>
    Public Class EventInfo
        Public EventID As String
        Public EventName As String
        Public EventDate As DateTime
        Public EventTime As DateTime
        Public EventTemplateID As String
    End Class
    ''' <summary>
    ''' The flags default to False and the text defaults to Nothing. PrintBagde and the other field
    ''' names are used as written by any code that matches on them.
    ''' </summary>
    Public Class EventTemplate
        Public TemplateID As String
        Public TemplateName As String
        Public AskVisiting As Boolean
        Public DefaultVisiting As String
        Public AskCompanyName As Boolean
        Public DefaultCompany As String
        Public AskVehicle As Boolean
        Public TakePhoto As Boolean
        Public PrintBagde As Boolean
        Public AllowUnregisteredAttendees As Boolean
        Public SignInMessage As String
    End Class
    ''' <summary>
    ''' Tagged with the table name "Prebooked". Several fields carry attribute strings that differ
    ''' from their VB names, and several more are NonPersistent.
    ''' </summary>
    <DatabaseTableName("Prebooked")>
    Public Class BasicPreBookedDetails
        ''' <summary>
        ''' PreBookedID carries "PrebookID", so the VB name and the attribute string differ by the
        ''' letters "ed".
        ''' </summary>
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid), DatabaseFieldName("PrebookID")>
        Public PreBookedID As String
        Public FirstName As String
        Public Surname As String
        Public Company As String
        Public Visiting As String
        Public VehicleReg As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public EventID As String
        Public BarcodeID As String
        ''' <summary>
        ''' Expected and Expires are plain Dates here, while BasicVisitorDetails.Expires is Date?,
        ''' so a pre-booking cannot leave Expires unset.
        ''' </summary>
        Public Expected As Date
        Public Expires As Date
        Public FirstSignInDate As Date
        Public LastActivity As String
        <DatabaseFieldName("LastActivityDate")>
        Public LastActivityTime As Date
        Public Comments As String
        ''' <summary>
        ''' EMailAddress carries "Email", while NotifyEMail below is NonPersistent and is not tagged
        ''' for storage.
        ''' </summary>
        <DatabaseFieldName("Email")>
        Public EMailAddress As String
        <NonPersistent>
        Public NotifyEMail As String
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public DBSID As String
        ''' <summary>
        ''' GroupID and MemberID are Strings here, while GroupMember holds both as Integers, so
        ''' matching the two needs a conversion.
        ''' </summary>
        Public GroupID As String
        Public MemberID As String
        Public DateOfInvitation As Date
        Public InvitationResponse As String
        Public MobileNumber As String
        ''' <summary>
        ''' PrebookedEventAttendee, SendInvite and InviteSent are independent Booleans that all
        ''' default to False.
        ''' </summary>
        Public PrebookedEventAttendee As Boolean
        Public SendInvite As Boolean
        Public InviteSent As Boolean
        Public SiteID As String
        'Just used to hold event info at a glance - doesn't exist in the database. XML or API only 
        <NonPersistent>
        Public EventName As String
        'Optionally contains a Staff Member ID
        <DisplayType(GetType(String)), DatabaseFieldType(DbType.Guid)>
        Public StaffID As String
        Public UpdatedByConsole As Boolean
        Public CreatedByApp As Boolean
        Public TrustID As String
        <NonPersistent>
        Public DecodedImage As Image
        Public LastLocation As String
        Public CompanyID As Guid?
        Public CompanyVisiting As String
        Public AllowVisitorMemory As Boolean
        Public HealthConfirmationStatus As Boolean
        Public HealthConfirmationDate As Date
        Public FeedbackSentDate As Date?
        Public FeedbackAverageRating As Double?
        Public Feedback As String
        Public FeedbackHR As String
        Public FeedbackComment As String
        Public FeedbackDate As Date?
        Public FeedbackActioned As Boolean?
        Public FeedbackAction As String
        Public FeedbackActionHR As String
        Public CovidPassValid As Boolean
        Public EvacAssistance As Boolean?
        Public NorleTraPassportId As Guid?
        ''' <summary>
        ''' ArrivalDate and ArrivedBy are nullable while Arrived is a plain Boolean. Nothing keeps
        ''' Arrived consistent with whether ArrivalDate has a value.
        ''' </summary>
        Public ArrivalDate As Date?
        Public ArrivedBy As Guid?
        Public Arrived As Boolean
        Public ArrivedLocation As String
        Public LastUpdated As Date
        ''' <summary>
        ''' This field is a String that shares its name with the ParkingSpaceInfo class. Nothing
        ''' here converts between the text and that class.
        ''' </summary>
        <DatabaseFieldName("ParkingSpaceInfo")>
        Public ParkingSpaceInfo As String

    End Class

    ''' <summary>
    ''' Same shape as ExtendedVisitorDetails but built around a pre-booking. All four members start
    ''' as Nothing.
    ''' </summary>
    Public Class ExtendedPrebookDetails
        Public BasicDetails As BasicPreBookedDetails
        Public ActivityDetails As List(Of VisitorActivity)
        Public QuestionAnswers As List(Of CustomAnswers)
        Public Picture As VisitorImage
    End Class

    ''' <summary>
    ''' Tagged with the table name "Events". EventID carries DbType.Guid without the DisplayType
    ''' attribute that RecurringEventDetails adds. AdditionalQuestion here is not NonPersistent,
    ''' whereas it is on RecurringEventDetails.
    ''' </summary>
    <DatabaseTableName("Events")>
    Public Class EventDetails
        <DatabaseFieldType(DbType.Guid)>
        Public EventID As String
        Public EventName As String
        Public Description As String
        Public StartDateTime As DateTime
        Public EndDateTime As DateTime
        Public Host As String
        Public AskVisiting As Boolean
        Public DefaultVisiting As String
        Public AskCompany As Boolean
        Public DefaultCompany As String
        Public AskReg As Boolean
        Public TakePhoto As Boolean
        Public PrintBadge As Boolean
        Public AllowUnregisteredAttendees As Boolean
        Public SignInText As String
        Public AdditionalQuestion As List(Of CustomQuestions)
        Public BadgeID As Integer
        Public RequireAgreement As Boolean
        Public AgreementFilename As String
        Public SiteID As String
        Public AskEmail As Boolean
        Public Email As String
        ''' <summary>
        ''' InviteId is an Integer carrying "InviteID", so unset invites read 0.
        ''' </summary>
        <DatabaseFieldName("InviteID")>
        Public InviteId As Integer
        Public RecurrenceId As String
        Public PermanentEvent As Boolean
        Public CompanyID As Guid?
        Public CompanyVisiting As String
        Public HideSignOutButton As Boolean
        Public EnabledStaffQuickPick As Boolean
        Public EnabledVisitorMemory As Boolean
        Public ShowPrebookedQuickPick As Boolean
        Public EvacAssistance As Boolean?

    End Class

    ''' <summary>
    ''' Pairs one event with its pre-booked attendees. Attendees starts as Nothing.
    ''' </summary>
    Public Class ExtendedEventDetails
        Public BasicEventDetails As EventDetails
        Public Attendees As List(Of BasicPreBookedDetails)
    End Class
    ''' <summary>
    ''' Tagged with the table name "RecurringEvents". AdditionalQuestion, NextOccurance and
    ''' Attendees are NonPersistent, so only the fixed settings and the Recurrence text are tagged
    ''' for storage.
    ''' </summary>
    <DatabaseTableName("RecurringEvents")>
    Public Class RecurringEventDetails
        <DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public EventID As String
        Public EventName As String
        Public Description As String
        Public StartDateTime As DateTime
        Public EndDateTime As DateTime
        ''' <summary>
        ''' EndRecurrence is non-nullable, so a series with no set end still holds a DateTime.
        ''' </summary>
        Public EndRecurrence As DateTime
        Public Host As String
        Public AskVisiting As Boolean
        Public DefaultVisiting As String
        Public AskCompany As Boolean
        Public DefaultCompany As String
        Public AskReg As Boolean
        Public TakePhoto As Boolean
        Public PrintBadge As Boolean
        Public AllowUnregisteredAttendees As Boolean
        Public SignInText As String
        <NonPersistent>
        Public AdditionalQuestion As List(Of CustomQuestions)
        Public BadgeID As Integer
        Public RequireAgreement As Boolean
        Public AgreementFilename As String
        Public SiteID As String
        Public Email As String
        Public Recurrence As String
        <NonPersistent>
        Public NextOccurance As String
        <NonPersistent>
        Public Attendees As List(Of BasicPreBookedDetails)
        Public EvacAssistance As Boolean?
    End Class

    ''' <summary>
    ''' NumberOfMembers is a stored Integer. Nothing here recounts it from GroupMember rows.
    ''' </summary>
    Public Class GroupDetails
        Public GroupID As Integer
        Public GroupName As String
        Public Description As String
        Public SiteID As String
        Public Enabled As Boolean
        Public NumberOfMembers As Integer
    End Class

    Public Class GroupMember
        Public GroupID As Integer
        Public MemberID As Integer
        Public FirstName As String
        Public Surname As String
        Public Company As String
        Public EMail As String
        Public MobileNumber As String
        Public VehicleReg As String
        Public Notes As String
    End Class

    ''' <summary>
    ''' A wide person row kept as a class. The CRSCRInfo structure near the end has the same fields
    ''' as a value type.
    ''' </summary>
    Public Class SCRInfo
        Public CRBID As String
        Public FirstName As String
        Public MiddleName As String
        Public Surname As String
        Public DOB As Date
        Public Gender As String
        Public VisitorType As String
        Public CRBNumber As String
        Public CRBIssueDate As Date
        Public RequiresBadge As Boolean
        Public Notes As String
        Public CarReg As String
        Public Company As String
        Public BadgeType As String
        Public HouseNameNumber As String
        Public Address As String
        Public PostCode As String
        Public County As String
        Public CRBChecked As Boolean
        Public DateTimeChecked As Date
        Public List99Checked As Boolean
        Public QualificationsChecked As Boolean
        Public TimeCardRequired As Boolean
        Public CheckedBy As String
        Public MemberOfStaff As Boolean
        Public EnableRecord As Boolean
        Public SITEName As String
        Public MISID As String
        Public EMailAddress As String
        Public MobileNumber As String
    End Class

    ''' <summary>
    ''' FaceFeature is a Byte array that starts as Nothing. Because arrays are references, two
    ''' FaceData objects can share one array if one is assigned from the other.
    ''' </summary>
    Public Class FaceData
        Public FaceID As Integer
        Public NorletraID As String
        Public DataType As String
        Public DateRegistered As Date
        Public FaceFeature() As Byte
    End Class

    ''' <summary>
    ''' FilterString, MailString and Action are free text. RunAt and ActiveTime are non-nullable
    ''' Dates.
    ''' </summary>
    Public Class SystemRule
        Public ID As Integer
        Public Name As String
        Public Description As String
        Public FilterString As String
        Public Enabled As Boolean
        Public Type As String
        Public RunAt As Date
        Public MailString As String
        Public Email As String
        Public ActiveTime As Date
        Public Action As String
    End Class
    Public Class StaffInfo
        Public StaffID As String
        Public FirstName As String
        Public Surname As String
        Public Status As String
    End Class
    ''' <summary>
    ''' Logo and VisitorAgreement are held as text.
    ''' </summary>
    Public Class SiteInfo
        Public SiteID As String
        Public SiteName As String
        Public Description As String
        Public Logo As String
        Public VisitorAgreement As String
        Public SiteEmail As String
        Public SiteTelephone As String
    End Class
    ''' <summary>
    ''' AttachmentData is text. RecordCount is a separate Integer that nothing here derives from the
    ''' data.
    ''' </summary>
    Public Class MailAttachment
        Public AttachmentName As String
        Public AttachmentData As String
        Public RecordCount As Integer
    End Class
    ''' <summary>
    ''' Holds the same mail fields as EmailJob in a different order. The two types are distinct, so
    ''' one cannot be passed where the other is expected.
    ''' </summary>
    Public Class MailRequest
        Public MailFrom As String
        Public MailTo As String
        Public MailSubject As String
        Public Message As String
        Public IsHTML As Boolean
        Public Attachment As MailAttachment
    End Class
    ''' <summary>
    ''' This class shares its name with System.IO.FileInfo, so a file importing both namespaces must
    ''' qualify the name. Uploaded is a Boolean tagged DbType.Int32.
    ''' </summary>
    Public Class FileInfo
        Public FileID As Integer
        Public FileName As String
        Public FileContent As String
        Public Version As String
        Public UsedBy As String
        Public Permission As String
        Public DateUploaded As DateTime
        Public Details As String
        <DatabaseFieldType(DbType.Int32)>
        Public Uploaded As Boolean
        Public Icon As String
        Public ExpiryDate As Date
        Public Description As String
    End Class

    Public Class LogEntry
        Public LogType As String
        Public LogMessage As String
    End Class


    ''' <summary>
    ''' DateProcessed is Date?, so an update that has been downloaded but not yet processed can hold
    ''' Nothing there, while DateDownloaded is always a value.
    ''' </summary>
    Public Class CustomUpdate
        Public id As Integer
        Public Version As String
        Public DateDownloaded As Date
        Public DateProcessed As Date?
    End Class

    ''' <summary>
    ''' Mark is text paired with ReasonType. Nothing in this class restricts either field.
    ''' </summary>
    Public Class Reason
        Public ReasonID As Integer
        Public Description As String
        Public ReasonType As String
        Public Mark As String
    End Class

    Public Class ActivitySummary
        Public ID As String
        Public Name As String
        Public ActivityTime As Date
        Public PersonType As String
        Public Status As String
        ''' <summary>
        '''Where the person is currently based 
        ''' </summary>
        Public location As String
        Public SiteID As String
    End Class

    ''' <summary>
    ''' Stats maps text keys to counts and starts as Nothing. Adding an existing key with Add throws
    ''' an ArgumentException, while assigning through the indexer replaces the old count.
    ''' </summary>
    Public Class ActivityStatus
        Public Stats As Dictionary(Of String, Integer)
        Public Details As List(Of ActivitySummary)
    End Class

    ''' <summary>
    ''' Op is text, and param1 and param2 are typed Object, so any value can be passed and readers
    ''' must cast them.
    ''' </summary>
    Public Class QueryFilter
        Public Op As String
        Public param1 As Object
        Public param2 As Object
    End Class
    ''' <summary>
    ''' RuleOrder is a plain Integer that defaults to 0. Nothing here keeps the order values unique.
    ''' </summary>
    Public Class MISRule
        Public RuleID As Integer
        Public RuleName As String
        Public Description As String
        Public FilterString As String
        Public RuleAction As String
        Public RuleValue As String
        Public RuleOrder As Integer
        Public IsSixthForm As Boolean
    End Class
    ''' <summary>
    ''' filters is a Dictionary keyed by text, so each key holds at most one QueryFilter and a
    ''' second Add with the same key throws. With the default comparer, keys differing only in case
    ''' are separate entries.
    ''' </summary>
    Public Class GetXMLDataObject
        Public table As String
        Public cols As List(Of String)
        Public filters As Dictionary(Of String, QueryFilter)
    End Class
    ''' <summary>
    ''' Join request with two tables and two column lists that all start as Nothing. It follows the
    ''' same one-filter-per-key rule as GetXMLDataObject.
    ''' </summary>
    Public Class GetXMLJoinObject
        Public table1 As String
        Public table2 As String
        Public cols1 As List(Of String)
        Public cols2 As List(Of String)
        Public filters As Dictionary(Of String, QueryFilter)
    End Class
    ''' <summary>
    ''' DateType, Days and the DateFrom/DateTo pair sit side by side. Nothing in this class decides
    ''' which of them applies.
    ''' </summary>
    Public Class NorleTraReport
        Public ReportID As String
        Public ReportName As String
        Public ReportDescription As String
        Public ReportType As String
        Public DataSet As String
        Public DateType As String
        Public Days As Integer
        Public DateFrom As DateTime
        Public DateTo As DateTime
        Public Layout As String
        Public ReportFile As String
        Public BelongsTo As String
        Public LastUpdatedBy As String
        Public Privacy As String
        Public Size As String
        Public Orientation As String
        Public UserName As String
        Public Line1 As String
        Public Line2 As String
        Public Line3 As String
        Public Visible As Boolean
        Public IsEvac As Boolean
    End Class

    ''' <summary>
    ''' RecurrenceEnd, LastRun and StartDate are non-nullable, so a report never run shows the
    ''' minimum DateTime for LastRun.
    ''' </summary>
    Public Class ScheduledReport
        Public ID As Integer
        Public Description As String
        Public ReportID As String
        Public LastEditedBy As String
        Public Recurrence As String
        Public RecurrenceEnd As DateTime
        Public LastRun As DateTime
        Public StartDate As DateTime
        Public Recipient As String
        Public Format As String
    End Class

    ''' <summary>
    ''' ScheduledID is an Integer defaulting to 0, which is also the value seen when no schedule is
    ''' linked.
    ''' </summary>
    Public Class ReportHistory
        Public ID As Integer
        Public ReportID As String
        Public ScheduledID As Integer
        Public Email As String
        Public DateRun As DateTime
        Public RunBy As String
        Public Status As String
        Public Message As String
    End Class
    ''' <summary>
    ''' The two thresholds are Integers with separate colour strings. Nothing orders Threshold1
    ''' below Threshold2.
    ''' </summary>
    Public Class Widget
        Public WidgetID As Integer
        Public WidgetName As String
        Public ReportID As String
        Public Size As String
        Public Icon As String
        Public Caption As String
        Public WidgetImage As String
        Public NorleTraCreated As Boolean
        Public BelongsTo As String
        Public UserName As String
        Public BaseColour As String
        Public Threshold1 As Integer
        Public Threshold1Colour As String
        Public Threshold2 As Integer
        Public Thresold2Colour As String
    End Class

    Public Class UserWidgets
        Public WidgetID As Integer
        Public UserID As String
    End Class
    ''' <summary>
    ''' UserID carries IsUpdateWhereOperator, the only use of that marker in this file. widgets is
    ''' NonPersistent and starts as Nothing.
    ''' </summary>
    Public Class DashboardLayout
        <IsUpdateWhereOperator>
        Public UserID As String
        Public ShowTimeLineBar As Boolean
        Public TimeLineBarHeight As Integer
        Public TimelineData As String
        Public ShowGV2 As Boolean
        Public GV1Data As String
        Public GV2Data As String
        Public ShowTrend As Boolean
        Public TrendData As String
        Public ShowDataPanel As Boolean
        Public DataPanelWidth As Integer
        Public TileLayout As String
        <NonPersistent>
        Public widgets As List(Of Widget)
        Public EULA As Boolean
        Public Version As String
    End Class
    Public Class Language
        Public Isocode As String
        Public LanguageName As String
        Public NativeName As String
        Public LanguageEnabled As Boolean
        Public InUse As Boolean


    End Class

    ''' <summary>
    ''' jobData is typed Object, so any payload class can be queued. Nothing here ties the payload
    ''' type to JobType, so readers must cast to the right type.
    ''' </summary>
    Public Class QueuedJob
        Public Jobid As String
        Public JobType As String
        Public jobData As Object
        Public NeedStatus As Boolean
        Public Submitted As Date
        ''' <summary>
        ''' The initializer gives the value an Integer already defaults to, so a new job starts with
        ''' 0 attempts either way.
        ''' </summary>
        Public Attempts As Integer = 0
    End Class

    ''' <summary>
    ''' Result is typed Object and Completed is non-nullable, so an unfinished job's result still
    ''' shows a Completed value, the minimum DateTime if unset.
    ''' </summary>
    Public Class JobResults
        Public Jobid As String
        Public JobStatus As String
        Public Result As Object
        Public Completed As Date
    End Class
    ''' <summary>
    ''' A generic reply shape with response and message as text and data typed Object.
    ''' </summary>
    Public Class Request
        Public response As String
        Public message As String

        Public data As Object
    End Class
    Public Class MISTestJob
        Public RequestID As String
    End Class

    Public Class EmailJob
        Public MailFrom As String
        Public MailTo As String
        Public MailSubject As String
        Public Message As String
        Public Attachment As MailAttachment
        Public IsHTML As Boolean
    End Class
    Public Class CouchVJob
        Public Vis As BasicVisitorDetails
    End Class
    ''' <summary>
    ''' The date and time fields are text rather than Date, so any formatting or parsing is done by
    ''' whoever fills or reads them.
    ''' </summary>
    Public Class VisInJob
        Public id As String
        Public name As String
        Public company_name As String
        Public visiting As String
        Public car_reg As String
        Public date_in As String
        Public time_in As String
    End Class


    Public Class WebSvcFileJob
        Public FileContents As String
        Public FileName As String
        Public ReportId As String
    End Class

    Public Class TranslateJob
        Public PhraseId As Integer
        Public Phrase As String
        Public Language As String
    End Class

    Public Class VisInPhotoJob
        Public VisitorID As String
        Public api_id As String
        Public image As String
    End Class
    ''' <summary>
    ''' Wraps a single BadgeOrder reference, so the job and any other holder of that reference share
    ''' one order object.
    ''' </summary>
    Public Class BadgeOrderJob
        Public BO As BadgeOrder
    End Class
    Public Class SyncSlaveJob
        Public S As String
    End Class
    ''' <summary>
    ''' Slaves maps text keys to dates and starts as Nothing. A second Add with the same key throws,
    ''' while assigning by key replaces the earlier date.
    ''' </summary>
    Public Class SyncMessageJob
        Public DBSEvent As DBSEvent
        Public Source As String
        Public Slaves As Dictionary(Of String, Date)
    End Class
    ''' <summary>
    ''' Arrival, EventStartTime and EventEndTime are non-nullable DateTimes, and the Ask flags
    ''' default to False.
    ''' </summary>
    Public Class InviteJob
        Public VisitorId As String
        Public ForeName As String
        Public Surname As String
        Public Company As String
        Public VehicleReg As String
        Public Email As String
        Public Visiting As String
        Public Arrival As DateTime
        Public InviteDoc As String
        Public EventName As String
        Public ScanCode As String
        Public MobileNumber As String
        Public EventStartTime As DateTime
        Public EventEndTime As DateTime
        Public AskVisiting As Boolean
        Public AskCompany As Boolean
        Public AskReg As Boolean
        Public InviteId As String
    End Class

    Public Class SMSJob
        Public JobID As String
        Public DestinationNumber As String
        Public MessageBody As String
    End Class
    ''' <summary>
    ''' SessionMarks holds ExtendedPupil rows and LessonMarks holds LessonMark rows. Both start as
    ''' Nothing, and InBackground defaults to False.
    ''' </summary>
    Public Class MISJob
        Public JobID As String
        Public SessionMarks As List(Of ExtendedPupil)
        Public LessonMarks As List(Of LessonMark)
        Public InBackground As Boolean
    End Class

    ''' <summary>
    ''' LitOfIds starts as Nothing, so a request built without assigning it carries no list at all
    ''' rather than an empty one.
    ''' </summary>
    Public Class getVisitorPhotosRequest
        Public LitOfIds As List(Of String)
        Public IncludeThumbnails As Boolean
    End Class

    ''' <summary>
    ''' ScreenShot is text and ErrorNumber is an Integer. ErrorProcessed defaults to False.
    ''' </summary>
    Public Class SystemError
        Public ID As Integer
        Public ErrorDateTime As Date
        Public LoggedInUserName As String
        Public MachineName As String
        Public ScreenShot As String
        Public ErrorMessage As String
        Public ErrorNumber As Integer
        Public ErrorProcessed As Boolean
        Public RecordID As String
    End Class
    Public Class Translation
        Public phrase As String
        Public language As String
        Public CustomPhrase As Boolean
    End Class
    Public Class TranslatedPhrase
        Public SourcePhrase As String
        Public IsoCode As String
        Public TranslatedText As String

    End Class
    Public Class UploadReportToCloudObject
        Public FileContent As String
        Public Eid As String
        Public ReportId As String
        Public FileName As String
    End Class
    ''' <summary>
    ''' Sizes are Longs in kilobytes. Nothing checks that UsedSpaceKb does not exceed TotalSpaceKb.
    ''' </summary>
    Public Class TableUsage
        Public TableName As String
        Public UsedSpaceKb As Long
        Public TotalSpaceKb As Long
    End Class

    ''' <summary>
    ''' Enabled, DenySignIn and Turnstile are independent Booleans that all default to False.
    ''' </summary>
    Public Class Notification
        Public NotificationID As Integer
        Public Name As String
        Public Description As String
        Public NotificationType As String
        Public FilterString As String
        Public Email As String
        Public SignInMessage As String
        Public DoorId As String
        Public Enabled As Boolean
        Public DenySignIn As Boolean
        Public Turnstile As Boolean
    End Class

    Public Class NotificationHistory
        Public ID As Integer
        Public NotificationID As Integer
        Public Name As String
        Public NotificationDate As Date
        Public SystemID As String
    End Class

    ''' <summary>
    ''' TotalCost is a separate field that nothing here computes. For example, Qty 3 at ItemCost 2.5
    ''' gives 7.5 only if the caller stores it, and both costs are Single.
    ''' </summary>
    Public Class Order
        Public OrderID As String
        Public Item As String
        Public Qty As Integer
        Public ItemCost As Single
        Public TotalCost As Single
        Public Status As String
        Public OrderDate As Date
        Public OrderedBy As String
        Public DBSID As String
        Public PONumber As String
        Public Comment As String
        Public InternalId As String
    End Class

    Public Class BadgeOrder

        Public OrderID As String
        Public InternalOrderID As String
        Public PONumber As String
        Public OrderType As String
        Public NameOnCard As String
        Public Position As String 'User's field - used if Position used option chosen for order
        Public OrdDesc As String
        Public Comments As String
        Public DBSID As String
        Public OrderSent As Date
        ''' <summary>
        ''' Image is text here, while MainImage further down holds an Image object. Setting one does
        ''' not fill the other.
        ''' </summary>
        Public Image As String
        Public SystemID As String
        Public Year As String 'Year group if a pupil
        Public Form As String 'Form if a pupil
        Public ScanCode As String
        Public Status As String
        Public OrderedBy As String

        Public Title As String
        Public FirstName As String
        Public Surname As String
        Public UseDBSImage As Boolean
        Public DBSNumber As String
        Public Checked As Boolean
        'used to store an image when working with orders - not stored in DB in this object
        Public MainImage As Image

    End Class

    Public Class SavedBadgeOrder
        Public OrderID As String
        Public UseFirstInitial As Boolean
        Public UsePosition As Boolean
        Public SendDBS As Boolean
        Public Description As String
        Public DBSID As String
        Public Quantity As Integer
        Public Username As String
        Public OrderType As String
        Public DateModified As DateTime
        Public Completed As Boolean
        Public UseTitle As Boolean
    End Class

    ''' <summary>
    ''' Tagged with the table name "Trusts". TrustID is an untagged String, and LastCommunicated is
    ''' non-nullable.
    ''' </summary>
    <DatabaseTableName("Trusts")>
    Public Class Trust
        Public TrustID As String
        Public Description As String
        Public BaseURL As String
        Public UserName As String
        Public Password As String
        Public LastCommunicated As Date
    End Class

    ''' <summary>
    ''' MarkDate and DateWritten are non-nullable, so an unwritten mark still carries a DateWritten
    ''' value.
    ''' </summary>
    Public Class ExternalMark
        Public ID As Integer
        Public PupilID As String
        Public Session As String
        Public MarkDate As Date
        Public Mark As String
        Public MarkWritten As Boolean
        Public Exception As Boolean
        Public DateWritten As Date
        Public Type As String
        Public AdditionalInfo As String
        Public MinutesLate As Integer
        Public Comments As String

    End Class

    ''' <summary>
    ''' Same four fields as Proxy further down, but as a separate type, so one cannot be assigned to
    ''' the other.
    ''' </summary>
    Public Class CRProxy
        Public address As String
        Public portNumber As Integer
        Public userName As String
        Public userPassword As String
    End Class

    Public Class CRNetworkInfo
        Public baseUrl As String
        Public userName As String
        Public userPassword As String
        Public proxyInfo As CRProxy
    End Class

    ''' <summary>
    ''' proxyInfo starts as Nothing, so code reading proxy details must check for Nothing before
    ''' using address or portNumber.
    ''' </summary>
    Public Class NetworkInfo
        Public baseUrl As String
        Public userName As String
        Public userPassword As String
        Public partnerId As String
        Public proxyInfo As Proxy
        Public securityToken As String
    End Class

    Public Class Proxy
        Public address As String
        Public portNumber As Integer
        Public userName As String
        Public userPassword As String
    End Class

    Public Class CMStudentInfo
        Public UPN As String
        Public FirstName As String
        Public Surname As String
        Public YearGroup As String
        Public FormGroup As String
        Public PersonID As String
        Public AdditionalInfo As String
    End Class

    ''' <summary>
    ''' Same fields as CMFormGroupAttendance. PupilInfo starts as Nothing, and MinuteLate is an
    ''' Integer that defaults to 0.
    ''' </summary>
    Public Class CMYearGroupAttendance
        Public ID As String
        Public AttendanceDate As Date
        Public SessionName As String
        Public AttendanceMark As String
        Public MinuteLate As Integer
        Public Comments As String
        Public PupilInfo As CMStudentInfo
    End Class

    Public Class CMFormGroupAttendance
        Public ID As String
        Public AttendanceDate As Date
        Public SessionName As String
        Public AttendanceMark As String
        Public MinuteLate As Integer
        Public Comments As String
        Public PupilInfo As CMStudentInfo
    End Class

    Public Class CMYearGroup
        Public ID As String
        Public Description As String
    End Class

    Public Class CMFormGroup
        Public ID As String
        Public Description As String
    End Class

    Public Class CMStaffInfo
        Public FirstName As String
        Public Surname As String
        Public PersonID As String
    End Class

    ''' <summary>
    ''' StaffID and StudentID are Integers here but Strings on NegativeBehaviourItem, so mapping
    ''' between them needs a conversion that fails on non-numeric text.
    ''' </summary>
    Public Class CMBehaviourInfo
        Public Comment As String
        Public EventDate As Date
        Public EventLocation As String
        Public NegativeOutcome As String
        Public nType As String
        Public Points As Integer
        Public StaffID As Integer
        Public Status As String
        Public StudentID As Integer
        Public Subject As String

    End Class

    Public Class CMAchievementInfo
        Public BehaviourType As String
        Public Comment As String
        Public EventDate As Date
        Public Points As Integer
        Public PositiveOutcome As String
        Public StaffID As String
        Public StudentID As String
        Public Subject As String
    End Class

    ''' <summary>
    ''' Five lookup lists of code and description pairs. All start as Nothing.
    ''' </summary>
    Public Class CMNegativeBehaviourDetails
        Public BehaviourStatus As List(Of CMBehaviourEventStatus)
        Public NegativeOutcomes As List(Of CMNegativeoutcome)
        Public EventLocations As List(Of CMEventlocation)
        Public NegativeEventTypes As List(Of CMNegativeeventtype)
        Public BehaviourSubjects As List(Of CMBehavioursubject)
    End Class

    Public Class CMBehaviourEventStatus
        Public Code As String
        Public Description As String
    End Class

    Public Class CMNegativeoutcome
        Public Code As String
        Public Description As String
    End Class

    Public Class CMEventlocation
        Public Code As String
        Public Description As String
    End Class

    Public Class CMNegativeeventtype
        Public Code As String
        Public Description As String
    End Class

    Public Class CMBehavioursubject
        Public Code As String
        Public Description As String
    End Class

    Public Class CMMarkUpdateInfo
        Public Comment As String
        Public Mark As String
        Public MinsLate As Integer
        Public PersonID As String
        Public RegisterDate As Date
        Public Session As String
    End Class

    ''' <summary>
    ''' MarkWritten and DateUploaded are Strings here, unlike the Boolean MarkWritten on PupilEvent,
    ''' so carrying a value across needs a conversion.
    ''' </summary>
    Public Class SessionMark
        Public PupilID As String 'Norletra ID
        Public SessionDate As Date
        Public Session As String 'AM/PM
        Public PersonID As String 'MIS ID
        Public MarkWritten As String
        Public EventDateTime As Date
        Public MinsLate As Integer
        Public Comment As String
        Public DinnerCode As String
        Public DateUploaded As String
        'indicates whether this pupil has been uploaded.
        Public UploadSuccess As Boolean
    End Class

    Public Class CMPositiveBehaviourDetails
        Public PositiveOutcomes As List(Of CMPositiveoutcome)
        Public EventSubjects As List(Of CMEventsubject)
        Public PositiveEventTypes As List(Of CMPositiveeventtype)
    End Class

    Public Class CMPositiveoutcome
        Public Code As String
        Public Description As String
    End Class

    Public Class CMEventsubject
        Public Code As String
        Public Description As String
    End Class

    Public Class CMPositiveeventtype
        Public Code As String
        Public Description As String
    End Class

    Public Class CMStudentImages
        Public StudentID As String
        Public StudentImage As String
    End Class

    ''' <summary>
    ''' Mark is a single text field. The listed symbols are not enforced, so any string is accepted.
    ''' </summary>
    Public Class ClassMarkSessionMark
        Public PupilID As String 'Norletra ID
        Public PersonID As String 'MIS ID
        Public Session As String 'AM/PM
        Public Mark As String ' +/Y/N/- /K/L
        Public Comment As String
        Public MinsLate As Integer
    End Class

    Public Class FormAttendance
        Public PupilID As String ' Norletra Guid
        Public MISID As String ' Norletra Person ID 
        Public Session As String ' AM/PM
        Public MinsLate As Integer
        Public Reason As String
        Public Mark As String
    End Class

    ''' <summary>
    ''' WorkingHoursPerDay is a TimeSpan, so seven and a half hours is TimeSpan.FromHours(7.5),
    ''' which shows as 07:30:00.
    ''' </summary>
    Public Class Department
        Public ID As String
        Public Name As String
        Public LineManager As String
        Public Enabled As Boolean
        Public WorkingHoursPerDay As TimeSpan
        Public WorkingDaysPerWeek As Integer
        Public EvacGroup As String
    End Class

    ''' <summary>
    ''' ID is the primary key, and DBSID and HandledBy are Guid-tagged Strings. Authorised and
    ''' Denied are independent and can both be True.
    ''' </summary>
    Public Class Absence
        <DatabasePrimaryKey, DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public ID As String
        <DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public DBSID As String
        Public Comments As String
        Public Authorised As Boolean
        Public Denied As Boolean
        <DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public HandledBy As String
        Public DateFrom As Date
        Public DateTo As Date
        Public AbsenceType As String
        Public TakeFromHolidayAllowance As Boolean
        ''' <summary>
        ''' HolidayDaysTaken is a Decimal, so half days such as 0.5 are exact, while
        ''' HolidayAllowance.allowance is an Integer.
        ''' </summary>
        Public HolidayDaysTaken As Decimal
    End Class

    Public Class AbsenceType
        <DatabasePrimaryKey, DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public ID As String
        Public Name As String
        Public TakeFromHolidayAllowance As Boolean
    End Class
    ''' <summary>
    ''' The allowance is a whole number per Year and DBSID. Nothing here subtracts absences from it.
    ''' </summary>
    Public Class HolidayAllowance
        Public ID As String
        Public Department As String
        Public DBSID As String
        Public Year As Integer
        Public allowance As Integer
    End Class
    ''' <summary>
    ''' FingerprintID and UserId are untagged Strings, and Fingerprint carries the attribute string
    ''' "FMD".
    ''' </summary>
    Public Class FingerPrintInfo

        Public FingerprintID As String ' Norletra generated ID (new guid) for each print
        <DatabaseFieldName("UserID")>
        Public UserId As String ' ID of the user to whom this fingerprint refers
        Public UserType As String ' Refs the data set. 
        Public FingerType As String ' Stores the type of scan (Think imagine would be used etc.)
        <DatabaseFieldName("FMD")>
        Public Fingerprint As String '(The actual FMD print as a string - without the SynFMD1 header 
        Public Description As String ' Hand/Index etc.

    End Class

    ''' <summary>
    ''' Because of DataContract, DataContractSerializer writes only members marked DataMember, and
    ''' all four fields here are marked.
    ''' </summary>
    <DataContract()> Public Class InViewMessage
        ''' <summary>
        ''' ID - used to reference the message
        ''' </summary>
        ''' <returns></returns>
        <DataMember(), DatabaseFieldType(DbType.Guid), DisplayType(GetType(String))>
        Public MessageID As String 'Norletra generated - used as reference and makes pkey in DB
        ''' <summary>
        ''' Store date and time message was created
        ''' </summary>
        ''' <returns></returns>
        <DataMember()>
        Public MessageTime As Date
        ''' <summary>
        ''' Text of the message itself
        ''' </summary>
        ''' <returns></returns>
        <DataMember()>
        Public MessageContents As String
        ''' <summary>
        ''' Holds referece to what generated the message and type
        ''' </summary>
        ''' <returns></returns>
        <DataMember()>
        Public MessageType As String
    End Class

    ''' <summary>
    ''' DateAdded is non-nullable and Received defaults to False, so a new message is unread until
    ''' set.
    ''' </summary>
    Public Class HUDMessage
        ''' <summary>
        ''' Id of the message
        ''' </summary>
        ''' <returns></returns>
        Public ID As String 'Norletra generated (guid)
        ''' <summary>
        ''' Staff record to whom the message is directed
        ''' </summary>
        ''' <returns></returns>
        Public DBSID As String 'Staff record message is directed to
        ''' <summary>
        ''' Type of message
        ''' </summary>
        ''' <returns></returns>
        Public MsgType As String
        ''' <summary>
        ''' If document or request form attached, ID of document
        ''' </summary>
        ''' <returns></returns>
        Public LinkID As String 'ID of document (blank if no Doc) 
        ''' <summary>
        ''' Comment for a message type e.g. 'Selecte Incident Report'
        ''' </summary>
        ''' <returns></returns>
        Public Comment As String
        ''' <summary>
        ''' NAme of the sender
        ''' </summary>
        ''' <returns></returns>
        Public MsgFrom As String
        ''' <summary>
        ''' Tiem msg added
        ''' </summary>
        ''' <returns></returns>
        Public DateAdded As Date
        ''' <summary>
        ''' Indicates it has been received (read)
        ''' </summary>
        ''' <returns></returns>
        Public Received As Boolean
    End Class

    ''' <summary>
    ''' LastTouch and LastMessage are non-nullable, and Newmessages is stored rather than derived
    ''' from them.
    ''' </summary>
    Public Class HUDDetail
        Public DBSID As String
        Public LastTouch As Date
        Public LastMessage As Date
        Public Newmessages As Boolean
    End Class
    ''' <summary>
    ''' Day is a plain Integer, and StartTime and EndTime are full DateTimes.
    ''' </summary>
    Public Class WorkingHours

        Public ID As String
        ''' <summary>
        ''' Group ID - either department or DBSID
        ''' </summary>
        ''' <returns></returns>
        Public LinkID As String
        Public Day As Integer
        Public StartTime As DateTime
        Public EndTime As DateTime

    End Class
    Public Class StatutoryHoliday
        Public ID As String
        Public DateFrom As Date
        Public DateTo As Date
        Public Info As String
    End Class
    ''' <summary>
    ''' Tagged with the table name "Satellites". ID is a non-nullable Guid, and AnywhereId is
    ''' Integer?, so a satellite without one holds Nothing rather than 0.
    ''' </summary>
    <DatabaseTableName("Satellites")>
    Public Class SatelliteInfo
        Public ID As Guid
        <DatabaseFieldName("SatelliteName")>
        Public Name As String
        Public LocalSatellite As Boolean
        Public HardwareID As String
        Public AllowCentralDuplications As Boolean
        <DatabaseFieldName("SatelliteAnywhereId")>
        Public AnywhereId As Integer?
    End Class
    Public Class VehicleDetails
        Public PersonId As String
        Public VehicleReg As String
        Public Model As String
        Public Colour As String
    End Class
    Public Class StaffPositions
        Public PersonId As String
        Public Position As String
    End Class
    ''' <summary>
    ''' Result wrapper with a Success flag, the exception as text and two timings held as Long
    ''' milliseconds. Result starts as Nothing.
    ''' </summary>
    Public Class GetBromcomCalendarResult
        Public Success As Boolean
        Public Exception As String
        Public Result As BromcomCalendarRecord
        Public SQLExecutionTimeInMs As Long
        Public FunctionExecutionTimeInMs As Long
    End Class
    Public Class GetArborMarkResult
        Public Success As Boolean
        Public Exception As String
        Public Result As ArborMarkRecord
        Public SQLExecutionTimeInMs As Long
        Public FunctionExecutionTimeInMs As Long
    End Class
    ''' <summary>
    ''' Result here is a list, so a call can succeed while the list is still Nothing or empty.
    ''' </summary>
    Public Class GetArborMarksResult
        Public Success As Boolean
        Public Exception As String
        Public Result As List(Of ArborMarkRecord)
        Public SQLExecutionTimeInMs As Long
        Public FunctionExecutionTimeInMs As Long
    End Class
    ''' <summary>
    ''' Id is a Guid while the other ids are Integers, so this record mixes two id types.
    ''' </summary>
    Public Class BromcomCalendarRecord
        Public Id As System.Guid
        Public StudentId As Integer
        Public CalendarId As Integer
        Public StaffId As Integer
        Public Session As String
    End Class
    ''' <summary>
    ''' Pairs an old and a new Guid. Both default to Guid.Empty when unset.
    ''' </summary>
    Public Class IdCollection
        Public OldDBSId As Guid
        Public NewDBSId As Guid
    End Class
    Public Class ArborMarkRecord
        Public Id As Guid
        Public Mark As String
        Public AttendanceMark As String
    End Class
    ''' <summary>
    ''' The JsonProperty names tell Json.NET which camel-case property names to use for these
    ''' fields. The date fields are Strings, so this type does no date conversion of its own.
    ''' </summary>
    Public Class ParkingSpaceInfo

        <JsonProperty(PropertyName:="bookedBy")>
        Public BookedBy As String
        <JsonProperty(PropertyName:="bookingDescription")>
        Public BookingDescription As String
        <JsonProperty(PropertyName:="fromDateTime")>
        Public FromDateTime As String
        <JsonProperty(PropertyName:="toDateTime")>
        Public ToDateTime As String
        <JsonProperty(PropertyName:="vehicleMake")>
        Public VehicleMake As String
        <JsonProperty(PropertyName:="norleTraId")>
        Public NorleTraId As String

        <JsonProperty(PropertyName:="norleTraType")>
        Public NorleTraType As String

        <JsonProperty(PropertyName:="parkingId")>
        Public ParkingId As String
        <JsonProperty(PropertyName:="vehicleModel")>
        Public VehicleModel As String
        <JsonProperty(PropertyName:="vehicleRegistration")>
        Public VehicleRegistration As String
        <JsonProperty(PropertyName:="vehicleColour")>
        Public VehicleColour As String
    End Class
    ''' <summary>
    ''' Payload is text, and the two processed states each pair a Boolean with a non-nullable date.
    ''' </summary>
    Public Class NorleTraCentralMessage
        Public Id As Guid
        Public Type As String
        Public Payload As String
        Public ActionSource As Guid
        Public ObjectOwner As Guid
        Public Processed As Boolean
        Public ProcessedDateTime As Date
        Public CentralServerReceived As Boolean
        Public CentralServerReceivedDateTime As Date
    End Class
    Public Class NorleTraCentralDBSAmendment
        Public DBSId As Guid
        Public AutocodeValue As String
    End Class
    ''' <summary>
    ''' ForceToDisabled is 1, and the StaffContractDetails initializer selects it. A cast from any
    ''' other integer is accepted and matches no member.
    ''' </summary>
    Public Enum SetStaffRecordState
        ForceToEnabled = 0
        ForceToDisabled = 1
        UseContractDates = 2
    End Enum

    ''' <summary>
    ''' ForceToEnabled is 0, so a PupilEnrolmentDetails made with New starts with this value.
    ''' </summary>
    Public Enum SetPupilRecordState
        ForceToEnabled = 0
        ForceToDisabled = 1
        UseEnrolmentDates = 2
    End Enum
    ''' <summary>
    ''' A structure, so assigning it copies all seven strings.
    ''' </summary>
    Public Structure CRStudentInfo

        Public UPN As String
        Public FirstName As String
        Public Surname As String
        Public YearGroup As String
        Public FormGroup As String
        Public PersonID As String
        Public AdditionalInfo As String

    End Structure
    Public Structure CRStaffInfo
        Public StaffID As String
        Public FirstName As String
        Public Surname As String
        Public Status As String
    End Structure

    ''' <summary>
    ''' A value-type version of SCRInfo. Assigning it copies every field, which for this many
    ''' members means a sizeable copy on each assignment.
    ''' </summary>
    Public Structure CRSCRInfo
        Public CRBID As String
        Public FirstName As String
        Public MiddleName As String
        Public Surname As String
        Public DOB As Date
        Public Gender As String
        Public VisitorType As String
        Public CRBNumber As String
        Public CRBIssueDate As Date
        Public RequiresBadge As Boolean
        Public Notes As String
        Public CarReg As String
        Public Company As String
        Public BadgeType As String
        Public HouseNameNumber As String
        Public Address As String
        Public PostCode As String
        Public County As String
        Public CRBChecked As Boolean
        Public DateTimeChecked As Date
        Public List99Checked As Boolean
        Public QualificationsChecked As Boolean
        Public TimeCardRequired As Boolean
        Public CheckedBy As String
        Public MemberOfStaff As Boolean
        Public EnableRecord As Boolean
        Public SITEName As String
        Public MISID As String
        Public EMailAddress As String
        Public MobileNumber As String
    End Structure

    Public Structure CREventInfo
        Public EventID As String
        Public EventName As String
        Public EventDate As Date
        Public EventTime As Date
        Public EventTemplateID As String
    End Structure

    ''' <summary>
    ''' AllowUnregisterdAttendees here and AllowUnregisteredAttendees on EventTemplate are spelled
    ''' differently, so copying fields by matching names would not pair them.
    ''' </summary>
    Public Structure CREventTemplate
        Public TemplateID As String
        Public TemplateName As String
        Public AskVisiting As Boolean
        Public DefaultVisiting As String
        Public AskCompanyName As Boolean
        Public DefaultCompany As String
        Public AskVehicle As Boolean
        Public TakePhoto As Boolean
        Public PrintBagde As Boolean
        Public AllowUnregisterdAttendees As Boolean
        Public SignInMessage As String
    End Structure

    Public Structure CRPreBookedVisitor
        Public AttendeeID As String
        Public EventID As String
        Public FirstName As String
        Public Surname As String
        Public Company As String
        Public VehicleReg As String
        Public EMailAddress As String
        Public Visiting As String
        Public NotifyEMail As String
        Public DateOfArrival As Date
        Public ArrivalTime As Date
    End Structure
    Public Structure CRMasterAuth
        Public AuthOK As Boolean
        Public StudentAccess As Boolean
        Public VisitorAccess As Boolean
        Public StaffAccess As Boolean
        Public StaffUpload As Boolean
        Public StudentUpload As Boolean
    End Structure

    ''' <summary>
    ''' A structure holding a List and another structure. Copying it duplicates ClubDetails but
    ''' shares the Attendees list, so adding to the list through one copy shows in the other.
    ''' </summary>
    Public Structure CRClubAttendance
        Public Attendees As List(Of CRStudentInfo)
        Public ClubDetails As CRClubInfo
    End Structure
    Public Structure CRClubInfo
        Public ClubID As String
        Public ClubName As String
        Public ClubDate As DateTime
        Public ClubTime As DateTime
    End Structure
    Public Structure ADSSOData
        Public ADGroupSID As String
        Public ADSID As String
        Public ADUsername As String
    End Structure
    Public Structure ADData
        Public ADUsername As String
        Public ADPassword As String
    End Structure

    ''' <summary>
    ''' Copying this structure copies references only, so both copies share the same PupilRecord
    ''' object and the same event list.
    ''' </summary>
    Public Structure PupilWithEvents
        Public PupilRec As PupilRecord
        Public PupilEvents As List(Of PupilEvent)
    End Structure

    ''' <summary>
    ''' Marks a field of a structure as NonPersistent, alongside two text fields that hold a record
    ''' id and a user type.
    ''' </summary>
    Public Structure FingerPrintResponse
        Public MainId As String 'Pupil/staff record id or visitor ID
        Public UserType As String 'DBS/pupil or visitor - Type of user 
        <NonPersistent>
        Public OutstandingQuestionnairesAgainstRecord As Boolean
    End Structure
    ''' <summary>
    ''' Same success, exception and timing fields as the result classes above, but as a structure
    ''' with no Result member.
    ''' </summary>
    Public Structure UpdateArborMarkResult
        Public Success As Boolean
        Public Exception As String
        Public SQLExecutionTimeInMs As Long
        Public FunctionExecutionTimeInMs As Long
    End Structure
    Public Structure UpdateBromcomCalendarResult
        Public Success As Boolean
        Public Exception As String
        Public SQLExecutionTimeInMs As Long
        Public FunctionExecutionTimeInMs As Long
    End Structure
End Namespace
