' Declares two friend enumerations, one of storage locations and one of license states, with no
' logic.
Imports DevComponents.DotNetBar
Namespace Licensing
Friend Enum StorageLocation
    Inbuilt
    ExternalAssembly
    HardDisk
End Enum
Friend Enum LicenseState

    ''' <summary>
    ''' As the first member, NotChecked has value zero, so an unassigned LicenseState defaults to
    ''' it.
    ''' </summary>
    NotChecked
    Licensed
    EvaluationMode
    EvaluationExpired
    LicenseFileNotFound
    HardwareNotMatched
    InvalidSignature
    ServerValidationFailed
End Enum
End Namespace
