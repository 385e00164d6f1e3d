' Stand-in for the ADO COM library (ADODB): the enums the program names.
Namespace ADODB
    ''' <summary>
    ''' Each enum here holds only some of ADO's members.
    ''' </summary>
    Public Enum CursorTypeEnum
        adOpenForwardOnly = 0
        adOpenKeyset = 1
        adOpenDynamic = 2
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockReadOnly = 1
        adLockOptimistic = 3
    End Enum

    Public Enum CursorLocationEnum
        adUseServer = 2
        adUseClient = 3
    End Enum

    Public Enum DataTypeEnum
        adInteger = 3
        adCurrency = 6
        adBoolean = 11
        adVarChar = 200
        adVarWChar = 202
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum
End Namespace
