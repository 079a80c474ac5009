' The host's part: a plain window over which the library shows its promotion dialog.
Module Program
    Sub Main()
        Dim host As New Form With {.Text = "Host program"}
        AddHandler host.Shown, Sub() Call New PromotionManager.PromotionManager().ShowPromotionalDlg(host)
        Application.Run(host)
    End Sub
End Module
