''' <summary>
''' The windows that every form works through: the main window that is shown, and the data sheet
''' that is shown. Each one sets itself here in its own Load.
''' </summary>
Module Module1
    Public fMain As frmMain
    Public fＨデータ As frmヘロンデータシート
End Module
