Module modMain
    ' When each chat button last sent its text.
    Public TimeWTG, TimeGoodLuck, TimeThankYou As Date
End Module
