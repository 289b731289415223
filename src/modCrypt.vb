' Builds MariaDB SQL expressions that encrypt or decrypt values inside queries, and decrypts
' values already read through a class loaded from an assembly beside the executable. WSREC.DBEtc
' picks the SQL form: "3" uses ENCODE/DECODE and other values use AES stored as hex text. EncSql
' and DecSql must therefore see the same setting for data to round-trip.
Imports System.Text.RegularExpressions

Module modCrypt
	Friend Const EnKey As String = "YOUR_ENCRYPTION_KEY"
	Friend Const DBPass As String = "YOUR_DB_PASSWORD"

	''' <summary>
	''' Returns an SQL expression, not ciphertext. Backslashes are doubled before quotes are doubled
	''' so the value cannot close the literal early: O'Ne\ becomes 'O''Ne\\'.
	''' </summary>
	Public Function EncSql(encodStr As String) As String
		' MariaDB 버전마다 지원해주는 함수가 다르다
		Dim safeStr As String = Replace(Replace(encodStr, "\", "\\"), "'", "''")
		Select Case WSREC.DBEtc
			Case "3"
				Return "ENCODE('" & safeStr & "', 'YOUR_ENCRYPTION_KEY') "
			Case Else
				Return "HEX(AES_ENCRYPT('" & safeStr & "', 'YOUR_ENCRYPTION_KEY'))  "
		End Select
	End Function


	''' <summary>
	''' decodStr goes in unquoted, so it is a column name or an expression. The AES branch reverses
	''' EncSql with UNHEX, then casts to CHAR so text comes back rather than binary.
	''' </summary>
	Public Function DecSql(ByVal decodStr As String,
						   Optional ByVal Aliasname As String = "") As String
		Select Case WSREC.DBEtc
			Case "3"
				DecSql = "DECODE(" & decodStr & ", 'YOUR_ENCRYPTION_KEY') "
			Case Else
				DecSql = "CAST(AES_DECRYPT(UNHEX(" & decodStr & "), 'YOUR_ENCRYPTION_KEY') AS CHAR) "
		End Select

		If Trim(Aliasname) <> "" Then DecSql = DecSql & " AS " & Aliasname & " "
	End Function


	''' <summary>
	''' Decrypts only when Setup237 is Y in either case; otherwise the column passes through
	''' unchanged. With Y and a DBEtc other than 3 or 4, the expression stays empty.
	''' </summary>
	Public Function Decryptsql(ByVal decodStr As String,
							   Optional ByVal Aliasname As String = "") As String

		Decryptsql = ""
		Select Case UCase(WSREC.Setup237)
			Case "Y"
				Select Case Trim(WSREC.DBEtc)
					Case "3"
						Decryptsql = "DECODE(" & decodStr & ", 'YOUR_ENCRYPTION_KEY') "
					Case "4"
						Decryptsql = "CAST(AES_DECRYPT(UNHEX(" & decodStr & "), 'YOUR_ENCRYPTION_KEY') AS CHAR) "
				End Select
			Case Else
				Decryptsql = decodStr
		End Select

		If Trim(Aliasname) <> "" Then Decryptsql = Decryptsql & " AS " & Aliasname & " "

	End Function

	Public Function DecryptValue(ByVal Value As String, Optional ByVal encType As String = "") As String
		Dim EncNo As String = encType

		' A non-blank encType overrides Setup237. Only H decrypts, and an empty value returns
		' without loading the assembly.
		If Trim(EncNo) = "" Then EncNo = UCase(WSREC.Setup237)

		Select Case UCase(EncNo)
			Case "H"
				If Value <> "" Then
					' Trailing NUL characters are stripped, so "abc" followed by two NULs comes
					' back as "abc".
					DecryptValue = Regex.Replace(decryptValueFromHIRA(Value), "\x00*$", "")
				Else
					DecryptValue = ""
				End If
			Case Else
				DecryptValue = Value
		End Select
	End Function


	Public Function decryptValueFromHIRA(Value As String) As String
		Dim objCsp As Object = DllReflection("cspClickCryptCSharp.dll", "clsCryption")
		' One fixed input returns an empty string without calling the assembly.
		If Trim(Value) = "UgW4A4Ub6Y6Za/wUBVeXKg==" Then
			decryptValueFromHIRA = ""
		Else
			decryptValueFromHIRA = objCsp.decryptFromHiraEncryption(EnKey, Value, Application.StartupPath)
			objCsp = Nothing
		End If
	End Function

	''' <summary>
	''' Instantiates the first exported type whose name matches case-insensitively, using its
	''' parameterless constructor. A missing file or an unmatched name yields Nothing.
	''' </summary>
	Public Function DllReflection(ByVal Dll_NM As String, ByVal Cls_NM As String) As Object
		Dim DllPath As String = "",
			Dll_Idx As Integer = 0

		DllPath = Application.StartupPath & "\" & Dll_NM

		If System.IO.File.Exists(DllPath) = False Then
			Return Nothing
		End If

		Dim RefDLL As System.Reflection.Assembly
		RefDLL = System.Reflection.Assembly.LoadFile(DllPath)

		If RefDLL Is Nothing Then
			Return Nothing
		End If

		'모든외부노출타입에대하여검색및확인
		Dim AsmTypes() As System.Type = RefDLL.GetExportedTypes
		Dim classType As System.Type = Nothing

		For Dll_Idx = 0 To UBound(AsmTypes, 1)
			If String.Compare(AsmTypes(Dll_Idx).Name, Cls_NM, True) = 0 Then
				classType = AsmTypes(Dll_Idx)
				Exit For
			End If
		Next
		If classType Is Nothing Then
			Return Nothing
		End If
		Return Activator.CreateInstance(classType)
	End Function


End Module
