' Reads each site location's ID and name from the database, ordered by location name.
Namespace Passwordstate

    Public Class SiteLocation

        Public Shared Function QuerySiteLocations(parameters As String()) As DataTable
            Return Database.Query("SELECT SiteID, SiteLocation FROM SiteLocations ORDER BY SiteLocation")
        End Function
    End Class

End Namespace
