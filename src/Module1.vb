Imports 桌面倒计时.Form1
Module Module1
    ''' <summary>
    ''' Visual Basic bounds are inclusive, so (100) gives 101 slots, indexes 0 to 100, matching the
    ''' other per-window arrays.
    ''' </summary>
    Public UsingSkin(100) As String
    Public Skinames() As String
    Public Forms(100) As Form1
    ''' <summary>
    ''' Starts at -1, below the lowest array index 0.
    ''' </summary>
    Public Formnum As Integer = -1
    Public Appath, AppSkinpath As String
    ''' <summary>
    ''' Two integers per window, second index 0 or 1.
    ''' </summary>
    Public FormPoint(100, 1) As Integer
    Public HideAble(100) As Boolean
    Public Hidenum(100) As Integer
    Public AutoDel(100) As Boolean
    Public TopShow(100) As Boolean
    Public TurnMax(100) As Integer
    Public SetBox(,) As String
    Public SetBoxTF(,) As Boolean
    Public Loading As Boolean
    Public HisEndtime As String()
    Public HisTEvent As String()
    Public HisEventRe As String()
    Public HisYCShow As Integer()
    ''' <summary>
    ''' Up to 21 entries per window, second index 0 to 20.
    ''' </summary>
    Public Endtime(100, 20) As String
    Public TEvent(100, 20) As String
    Public EventRe(100, 20) As String
    Public YCShow(100, 20) As Integer
    Public PNGpic() As Image
    Public Appath_Full As String
    Public Appath_Reg As String
    Public AppName As String
    Public SkinNameLen As Integer
    Public BoldTF(,) As Integer
    Public HideXD As Boolean
    Public ScreenFW As Point
    Public EditSkinNum As Integer
    Public EditFormNum As Integer
    Public CtrlPress As Boolean
    Public Vis As Double
    Public UpdateNote As String
    Public DownloadW As String
    Public ignore As Double
End Module
