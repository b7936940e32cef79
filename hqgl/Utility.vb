' Declares a private structure pairing a grproLib IGRField reference with an Integer
' MatchColumnIndex.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net.NetworkInformation

Public Class Utility
    Private Structure grNotify
        Dim grField As grproLib.IGRField
        Dim MatchColumnIndex As Integer
    End Structure

End Class
