''' <summary>
''' Holds one shared Boolean flag per reference list, each starting False; being Shared, every
''' caller in the process reads and writes the same value, and nothing in this class sets them.
''' </summary>
Public Class Download

    Public Shared listeBddAlguesTelechargees As Boolean = False
    Public Shared listeBddClubsTelechargees As Boolean = False
    Public Shared listeBddCrustacesTelechargees As Boolean = False
    Public Shared listeBddEscargotsTelechargees As Boolean = False
    Public Shared listeBddFabricantsTelechargees As Boolean = False
    Public Shared listeBddLivresTelechargees As Boolean = False
    Public Shared listeBddMagasinsTelechargees As Boolean = False
    Public Shared listeBddMaladiesTelechargees As Boolean = False
    Public Shared listeBddPlantesTelechargees As Boolean = False
    Public Shared listeBddPoissonsTelechargees As Boolean = False
    Public Shared listeBddProduitsTelechargees As Boolean = False
    ''' <summary>
    ''' These two end in Telecharges, not Telechargees, so a search on the longer suffix misses
    ''' them.
    ''' </summary>
    Public Shared listeBddCorauxTelecharges As Boolean = False
    Public Shared listeBddInvertebresTelecharges As Boolean = False

End Class
