' Stand-in for the seller's installer that the web stand-in serves as ORDERFORM_UPDATE.rar: it only
' leaves a trace that it ran, the line "ORDERFORM_UPDATE ran" in update.log beside itself.
Module Program
    Sub Main()
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "update.log"), "ORDERFORM_UPDATE ran" & Environment.NewLine)
    End Sub
End Module
