' Stand-in for the outside library ERN.FileTypes, which can't be had: only the members that the
' program calls. The reading is handed on to NetTopologySuite.IO.Esri.Shapefile.
Namespace ERN.FileTypes
    Public Class Shape
        Private features As NetTopologySuite.Features.Feature()

        ''' <summary>
        ''' Reads the ESRI shapefile and keeps its features. False when it can't be read.
        ''' </summary>
        Public Function OpenRead(ByVal file As String) As Boolean
            Try
                Me.features = NetTopologySuite.IO.Esri.Shapefile.ReadAllFeatures(file)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class
End Namespace
