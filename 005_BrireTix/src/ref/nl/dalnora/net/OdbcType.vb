' Mirrors the ODBC column-type enumeration so it can be exchanged as a data contract. It is a
' plain value list with no behaviour, and its member names, not its numbers, are what travel on
' the wire.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Runtime.Serialization
Imports System.CodeDom.Compiler

Namespace ref.nl.Dalnora.net
    
    ''' <summary>
    ''' Name and Namespace match what the data contract serializer gives the framework's
    ''' System.Data.Odbc.OdbcType, so both sides read this type as that enum.
    ''' </summary>
    <GeneratedCode("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="OdbcType", [Namespace]:="http://schemas.datacontract.org/2004/07/System.Data.Odbc")>  _
    Public Enum OdbcType
        
        ''' <summary>
        ''' Values start at 1, so a field of this type left at its default of 0 holds no member, and
        ''' the data contract serializer throws on it instead of sending it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BigInt = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Binary = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Bit = 3
        
        ''' <summary>
        ''' The brackets only escape VB keywords and type names. On the wire the member is still
        ''' named Char, and the same holds for DateTime, Decimal, Double and Date.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Char] = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [DateTime] = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Decimal] = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Numeric = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Double] = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Image = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Int = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NChar = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NText = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NVarChar = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Real = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UniqueIdentifier = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SmallDateTime = 16
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SmallInt = 17
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Text = 18
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Timestamp = 19
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TinyInt = 20
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VarBinary = 21
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VarChar = 22
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Date] = 23
        
        ''' <summary>
        ''' Renaming a member breaks exchange with the other side, while its number matters only for
        ''' in-process casts and comparisons.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Time = 24
    End Enum
    
End Namespace
