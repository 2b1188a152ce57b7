' Data record for one Hb measurement of an animal, keyed by tag country and tag number, with
' optional counters, measured and expected values, and injection details.
Namespace NServices.BSPortal.NModels
    Public Class HBMeasurement
        Public Property TagCountry As String
        Public Property TagNumber As String
        Public Property Department As Nullable(Of Integer)
        Public Property FirstAnimal As Nullable(Of Boolean)
        Public Property SequenceNumber As Nullable(Of Integer)
        ''' <summary>
        ''' Only MeasurementDate is non-nullable, so it reads as DateTime.MinValue when never set.
        ''' </summary>
        Public Property MeasurementDate As DateTime
        Public Property MeasurementNumber As Nullable(Of Integer)
        Public Property HbType As String
        Public Property HbValue As Nullable(Of Decimal)
        Public Property SerumValue As Nullable(Of Decimal)
        Public Property InjectionCC As Nullable(Of Decimal)
        ''' <summary>
        ''' Byte limits the count to 0 through 255.
        ''' </summary>
        Public Property InjectionCount As Nullable(Of Byte)
        Public Property ExpectedHbValue As Nullable(Of Decimal)
    End Class
End Namespace
