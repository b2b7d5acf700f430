''' <summary>
''' One server of the server list: RealmWindow reads Name and RealmAddress from each line, and
''' AddRealmWindow fills all three from its fields.
''' </summary>
Public Class realm
    Public Name As String
    Public RealmAddress As String
    Public PatchAddress As String
End Class
