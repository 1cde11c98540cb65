''' <summary>
''' A new memo pad, larger than the main window. The designer part holds its text box.
''' </summary>
Public Class 新規メモ帳大きい1

End Class
