Option Explicit On
Option Strict On
Imports System.Reflection
Namespace InventoryDataSetUtil
Public Class DesignerUtil

	Public Shared Function IsDesignTime() As Boolean
		Dim ASM As Reflection.Assembly = GetType(Integer).Assembly 'this is just so I can get the Assembly for MSCORLIB
		If ASM IsNot Nothing Then
			'the design time (both VS and SharpDevelop) version of MSCORLIB will ALWAYS have
			'a key of B77A5C561934E089.  Interestingly, the run-time version will have a key 
			'of 969DB8053D3322AC on the desktop, and a very different key on the compact framework.
			If ASM.FullName.ToUpper.EndsWith("B77A5C561934E089") Then
				Return True
			End If
		End If
		Return False
	End Function

	Public Shared Function IsRunTime() As Boolean
		Dim ASM As Reflection.Assembly = GetType(Integer).Assembly
		If ASM IsNot Nothing Then
			If ASM.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then
				Return True
			End If
		End If
		Return False
	End Function
End Class
End Namespace
