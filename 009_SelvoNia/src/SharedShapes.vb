' The shapes that the datastore client (GallaLia) and the kiosk interfaces (BelroZo) name from
' SelvoNia outside Structures. They only travel through JSON calls; no caller reads a member.

Public Class ADUserResponse
End Class

Public Class OffsiteAsset
End Class

Public Class Asset
End Class

Public Class AssetPhoto
End Class

Public Class Company
End Class

Public Class ExtendedCompany
End Class

Public Class CoreInstruction
End Class

Public Class RegisteredCore
End Class

Public Class PersonnelBookings
End Class

Namespace Checkpoint
    Public Class Action
    End Class

    Public Class Device
    End Class
End Namespace

Namespace DoorAccessControl
    Public Class Door
    End Class

    Public Class Reader
    End Class

    Public Class User
    End Class

    Public Class UserAssociation
    End Class

    Public Class DoorListener
    End Class

    Public Class Department
    End Class

    Public Class AccessLevel
    End Class

    Public Class SaltoStagingTableSync
    End Class

    Public Class DoorAccessDepartment
    End Class
End Namespace

Namespace LessonScan
    Public Class Room
    End Class
End Namespace

Namespace Pupils
    Public Class LessonMark
    End Class

    Public Class Timetable
    End Class
End Namespace

Namespace Questionnaire
    Public Class Questionnaire
    End Class

    Public Class QuestionnaireTemplate
    End Class

    Public Class Survey
    End Class

    Public Class RegistrationQuestionnaire
    End Class

    Public Class SemiSlaveCompanyMemberQuestionnaire
    End Class

    Public Class SemiSlaveQuestionnaireQuestions
    End Class
End Namespace

Namespace Passport
    Public Class PassportInvitationStatus
    End Class

    ''' <summary>The kind of record a Passport invitation goes to; its name is part of the route.</summary>
    Public Enum RecordType
        Visitor
        Personnel
    End Enum
End Namespace

Namespace QuickScan
    Public Class QuickScanInfo
    End Class
End Namespace
