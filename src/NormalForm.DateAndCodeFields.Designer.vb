Imports LORLANIA.DataAccess
Imports LORLANIA.OCRLibrary
Imports LORLANIA.ImgLib
Imports LORLANIA.ImageLib
Imports ImageTest
Imports LORLANIA.MathLib
Imports LORLANIA.Compression
Imports LORLANIA.FileSystem.CompressedFile
Imports LORLANIA
Imports LORLANIA.DataManipulate
Imports LORLANIA.DataStruct
Imports LORLANIA.NumberStringLib
Imports LORLANIA.WindowsAPI
Imports LORLANIA.Windows
Partial Public Class NormalForm
        Inherits ProcItemForm.ProcItemForm

#Region "Designer generated code"
    Friend WithEvents rbOrder0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbOrder1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents GroupPanel5 As FZ_CustomControl.GroupPanel
    Friend WithEvents rbZero0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbZero1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblAdjustMonthEnd As FZ_CustomControl.LabelEx
    Friend WithEvents lblZeroSuppress As FZ_CustomControl.LabelEx
    Friend WithEvents GroupPanel7 As FZ_CustomControl.GroupPanel
    Friend WithEvents rdoLineNo3 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoLineNo2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoLineNo1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoLineNo0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents pnlTerm As FZ_CustomControl.GroupPanel
    Friend WithEvents vsTermDay As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblTermDay As FZ_CustomControl.LabelEx
    Friend WithEvents vsTermMonth As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblTermMonth As FZ_CustomControl.LabelEx
    Friend WithEvents vsTermYear As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblTermYear As FZ_CustomControl.LabelEx
    Friend WithEvents pnlMargin As FZ_CustomControl.GroupPanel
    Friend WithEvents GroupPanel6 As FZ_CustomControl.GroupPanel
    Friend WithEvents rbUpdate2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbUpdate1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbUpdate0 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents lblAutoUpdate As FZ_CustomControl.LabelEx
    Friend WithEvents vsBackMargin As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblBack As FZ_CustomControl.LabelEx
    Friend WithEvents vsForwardMargin As FZ_CustomControl.ValueSetControl
    Friend WithEvents lblFoward As FZ_CustomControl.LabelEx
    Friend WithEvents btnUpdate As FZ_CustomControl.ImageButton
    Friend WithEvents pnlFile As FZ_CustomControl.GroupPanel
    Friend WithEvents btnLoadFile As FZ_CustomControl.ImageButton
    Friend WithEvents btnSaveFile As FZ_CustomControl.ImageButton
    Friend WithEvents pnlDetailString As FZ_CustomControl.GroupPanel
    Friend WithEvents rbMinute2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbMinute1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbHour2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbHour1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbDay2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbDay1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbMonth2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbMonth1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbYear2 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rbYear1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents pnlString As FZ_CustomControl.GroupPanel
    Friend WithEvents cbMinute2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbMinute1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbHour2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbHour1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbDay2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbDay1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbMonth2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbMonth1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbYear2 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents cbYear1 As FZ_CustomControl.CheckBoxEx
    Friend WithEvents skc00 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skc01 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skc02 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skc03 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skc04 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skc05 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skc06 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skc07 As FZ_CustomControl.SoftKeyboard
    Friend WithEvents skc08 As FZ_CustomControl.SoftKeyboard
#End Region

End Class
