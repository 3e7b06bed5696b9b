' The portal error report a notification may carry (the last parameter of PageScraper.ShowBalloonTip).
Public Class YDSHataBildirim
End Class
