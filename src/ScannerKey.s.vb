Option Explicit On
Option Strict On
''' <summary>
''' Dim fields in a Structure are Public; assigning copies them.
''' </summary>
Public Structure AuthentClass
	Dim Username As String
	Dim UserGuid As Guid
	''' <summary>
	''' Defaults to DateTime.MinValue when never set.
	''' </summary>
	Dim Expired As DateTime
End Structure
