' Stand-in for the ADODB enumerations that ConManager passes.
Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenDynamic = 2
    End Enum

    Public Enum LockTypeEnum
        adLockOptimistic = 3
    End Enum

    Public Enum AffectEnum
        adAffectCurrent = 1
    End Enum

End Namespace
