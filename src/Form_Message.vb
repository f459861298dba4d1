''' <summary>
''' Modal notice that ShowMessage fills and shows. It is Form_Quetion with the 취소 button hidden, so
''' 확인, Enter and Escape all close it, and with AutoClose it closes by itself after seven seconds.
''' </summary>
Public Class Form_Message

End Class
