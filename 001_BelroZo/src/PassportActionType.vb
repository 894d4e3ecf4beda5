' Distinguishes whether a passport action concerns a visitor or personnel.
Imports NorleTra.Passport.Common
Imports SelvoNia.Structures

Public Enum PassportActionType
    Visitor
    Personnel
End Enum
