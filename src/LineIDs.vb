''' <summary>
''' Holds one string per simple-trigger tweak inside a structure reached through the SimpleTriggers
''' field; each string is Nothing until something assigns it.
''' </summary>
Public Class LineIDs
    Structure _SimpleTriggers
        Dim Eating As String
        Dim LordEscapeRates As String
        Dim BanditSpawnTime As String
        Dim PayTroops As String
        Dim LordRansomTimer As String
        Dim FiefIncome As String
        Dim BookRead As String
        Dim MillProsperity As String
        Dim SchoolRelation As String
        Dim FarmerProsperity As String
        Dim TournamentFrequency As String
    End Structure

    Public SimpleTriggers As _SimpleTriggers

End Class
