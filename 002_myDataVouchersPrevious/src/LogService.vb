'''<summary>
'''The program's log: myDataVouchersPrevious.log beside the exe, a line a call, with the date and time.
'''</summary>
Public Class LogService
    Public Shared Sub WriteLog(Text As String)
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "myDataVouchersPrevious.log"), String.Format("{0:yyyy-MM-dd HH:mm:ss} {1}{2}", Date.Now, Text, Environment.NewLine))
    End Sub
End Class
