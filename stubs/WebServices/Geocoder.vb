' Stand-in for Google's reverse geocoder,
' http://maps.googleapis.com/maps/api/geocode/json?latlng=<lat>,<lng>&sensor=false.
' It answers with the place from places.txt nearest to the coordinates, laid out as Google's JSON
' ("formatted_address" : "...", with that spacing); ZERO_RESULTS when the nearest place is more
' than 50 km away, INVALID_REQUEST when latlng is not two numbers. All with HTTP 200, as Google.

Public Class Geocoder

    Private ReadOnly places As New List(Of Tuple(Of Double, Double, String))

    ''' <summary>Reads one place a line as "lat lng formatted address"; # starts a comment line.</summary>
    Public Sub New(placesFile As String)
        For Each line As String In File.ReadAllLines(placesFile)
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            Dim parts As String() = line.Split(New Char() {" "c}, 3, StringSplitOptions.RemoveEmptyEntries)
            places.Add(Tuple.Create(Double.Parse(parts(0), CultureInfo.InvariantCulture), Double.Parse(parts(1), CultureInfo.InvariantCulture), parts(2).Trim()))
        Next
    End Sub

    Public Function Handle(query As Dictionary(Of String, String)) As HttpAnswer
        Dim latlng As String = Nothing
        Dim lat, lng As Double
        Dim parts As String() = If(query.TryGetValue("latlng", latlng), latlng.Split(","c), New String() {})
        If parts.Length <> 2 OrElse
            Not Double.TryParse(parts(0), NumberStyles.Float, CultureInfo.InvariantCulture, lat) OrElse
            Not Double.TryParse(parts(1), NumberStyles.Float, CultureInfo.InvariantCulture, lng) Then
            Return Json("   ""results"" : []," & vbLf & "   ""status"" : ""INVALID_REQUEST""")
        End If

        Dim nearest As Tuple(Of Double, Double, String) = Nothing
        Dim nearestKm As Double = 50
        For Each p In places
            Dim km As Double = DistanceKm(lat, lng, p.Item1, p.Item2)
            If km <= nearestKm Then
                nearest = p
                nearestKm = km
            End If
        Next
        If nearest Is Nothing Then Return Json("   ""results"" : []," & vbLf & "   ""status"" : ""ZERO_RESULTS""")

        Return Json(
            "   ""results"" : [" & vbLf &
            "      {" & vbLf &
            "         ""formatted_address"" : """ & nearest.Item3.Replace("\", "\\").Replace("""", "\""") & """," & vbLf &
            "         ""geometry"" : {" & vbLf &
            "            ""location"" : {" & vbLf &
            "               ""lat"" : " & nearest.Item1.ToString(CultureInfo.InvariantCulture) & "," & vbLf &
            "               ""lng"" : " & nearest.Item2.ToString(CultureInfo.InvariantCulture) & vbLf &
            "            }," & vbLf &
            "            ""location_type"" : ""ROOFTOP""" & vbLf &
            "         }," & vbLf &
            "         ""types"" : [ ""street_address"" ]" & vbLf &
            "      }" & vbLf &
            "   ]," & vbLf &
            "   ""status"" : ""OK""")
    End Function

    ''' <summary>Great-circle (haversine) distance on a 6371 km sphere.</summary>
    Private Shared Function DistanceKm(lat1 As Double, lng1 As Double, lat2 As Double, lng2 As Double) As Double
        Dim r As Double = Math.PI / 180
        Dim a As Double = Math.Sin((lat2 - lat1) * r / 2) ^ 2 + Math.Cos(lat1 * r) * Math.Cos(lat2 * r) * Math.Sin((lng2 - lng1) * r / 2) ^ 2
        Return 2 * 6371 * Math.Asin(Math.Min(1, Math.Sqrt(a)))
    End Function

    Private Shared Function Json(members As String) As HttpAnswer
        Return New HttpAnswer(200, "application/json; charset=UTF-8", "{" & vbLf & members & vbLf & "}" & vbLf)
    End Function

End Class
