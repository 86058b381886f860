' Stand-in for the add-on "Gold! RemindBoard GG", another program that Form1 starts from its own
' folder (KryptonButton24, KryptonButton70). It only shows that it was started.
Module AddOn
    Sub Main()
        Console.WriteLine("Gold! RemindBoard GG started")
    End Sub
End Module
