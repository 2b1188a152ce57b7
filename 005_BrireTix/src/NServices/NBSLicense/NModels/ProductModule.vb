' Carries one module of a licensed product: its number, name, integer value, enabled flag and an
' optional from/until date range. Product locates modules by pNumber and reads only pValue. The
' enabled flag and the date range play no part in those lookups, so disabled or out-of-range
' modules still supply their values there.
Namespace NServices.NBSLicense.NModels

    Public Class ProductModule

#Region " Attributes "

        ''' <summary>
        ''' Compared against EModuleNumber values in Product.mGetModule to find the module.
        ''' </summary>
        Private _number As Integer
        Private _name As String
        ''' <summary>
        ''' A plain Integer defaulting to 0. Product returns it as a nullable Integer and treats it
        ''' as active only when it equals 1.
        ''' </summary>
        Private _value As Integer
        Private _enabled As Boolean
        ''' <summary>
        ''' Nullable, so either end of the date range may be left unset.
        ''' </summary>
        Private _datetimeFrom As Nullable(Of Date)
        Private _datetimeUntil As Nullable(Of Date)

#End Region

#Region " Properties "

        Public Property pNumber As Integer
            Get
                Return _number
            End Get
            Set(ByVal value As Integer)
                _number = value
            End Set
        End Property

        Public Property pName As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Property pValue As Integer
            Get
                Return _value
            End Get
            Set(ByVal value As Integer)
                _value = value
            End Set
        End Property

        Public Property pEnabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
            End Set
        End Property

        Public Property pDateTimeFrom As Nullable(Of Date)
            Get
                Return _datetimeFrom
            End Get
            Set(ByVal value As Nullable(Of Date))
                _datetimeFrom = value
            End Set
        End Property

        Public Property pDateTimeUntil As Nullable(Of Date)
            Get
                Return _datetimeUntil
            End Get
            Set(ByVal value As Nullable(Of Date))
                _datetimeUntil = value
            End Set
        End Property

#End Region

    End Class

End Namespace
