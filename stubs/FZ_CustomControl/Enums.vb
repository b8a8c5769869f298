' Stand-in for the controller library FZ_CustomControl: the enumerations its controls take.
Namespace FZ_CustomControl
    Public Enum DATATYPE
        NONE
        Normal
        UNIT_DATA
        SCENE_DATA
        ALNUM_TYPE
        BOOL
        BUTTON
        DATATYPE_BOOLEAN
        DATATYPE_INT
        DATATYPE_STRING
        DATA_INT
        DATA_UNDEFINED
        Double_TYPE
        INTEGERTYPE
        LWORD
        NUM
        [SHORT]
        SINT
        SKDATASTRING
        [STRING]
        STRINGTYPE
        STRING_TYPE
        TYPE_BOOL
        TYPE_INT
        TYPE_STRING
    End Enum

    Public Enum ARRAYSTYLE
        NORMAL_
        ARRAY_ROWCOLUMN
        NONADJUST
        ONEDIMENSIONAL
        SELECT_HORIZON
        UNIT_TYPE
    End Enum

    Public Enum ButtonStyle
        [Default]
        NORMAL
        ImageBin
        ImageMove
        TOGGLE_SWITCH
        Text
        TextOnly
    End Enum

    Public Enum CursorState
        [Default]
    End Enum
End Namespace
