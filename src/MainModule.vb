Option Strict Off
Option Explicit On
''' <summary>
''' Holds the shared state and helpers for a registration step: the settings name, a test-mode flag,
''' the source folder in CDir, and the two DLL names used once registration succeeds. Ninsho checks
''' a pair of numbers and relies on RoundUp as a ceiling function. The string helpers strip or
''' replace characters for use in file and folder names. The remaining helpers wrap .NET file-system
''' calls and a folder dialog.
''' </summary>
Module MainModule
    
    Public Const Ver As String = "1.67"
    
    Public Const AppName As String = "autoindddeployment"
    ''' <summary>
    ''' RegForm sets this to True only when the user continues unregistered, so that closing the
    ''' form does not end the program.
    ''' </summary>
    Public TestMode As Boolean
    
    Public Declare Function GetSystemDirectory Lib "kernel32" Alias "GetSystemDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
    
    Public Const ProtectName1 As String = "autoindd.dll"
    Public Const ProtectName2 As String = "ado_id.dll"
    
    Public RevHaichi As Boolean
    
    ''' <summary>
    ''' CDir must end with a path separator, because CopyDLL appends the file name to it directly.
    ''' </summary>
    Public CDir As String
    
    Public Function GetSysDir() As String
        
        ' The trailing backslash lets callers append a file name directly, as CopyDLL does with
        ' ProtectName2.
        GetSysDir = System.Environment.GetFolderPath(System.Environment.SpecialFolder.System) & "\"
        
        
    End Function
    Public Function Ninsho(ByRef r1 As Integer, ByRef r2 As Integer) As Boolean
        Dim m As Double
        Dim n As Double
        Dim rec As Double
        ' The division is done in Double, so the squared value can have a fraction, and RoundUp
        ' decides which integer r1 plus 3710 must equal.
        m = r2 / 10000
        n = r1 + 3710
        rec = m * m
        If n = RoundUp(rec) Then
            Ninsho = True
        Else
            Ninsho = False
        End If
    End Function
    Public Function RoundUp(ByRef X As Double) As Double
        
        ' Int floors toward negative infinity, so this is a true ceiling for any sign: 4.01 gives
        ' 5, 4.0 stays 4, and -2.5 gives -2.
        If Int(X) = X Then
            RoundUp = X
        Else
            RoundUp = Int(X) + 1
        End If
        
    End Function
    
    Public Function FileExist(ByRef path As String) As Boolean
        FileExist = System.IO.File.Exists(path)
    End Function
    
    Public Function FolderExist(ByRef path As String) As Boolean
        FolderExist = System.IO.Directory.Exists(path)
    End Function
    
    Public Function ReplaceSpace(ByRef st As String, ByRef m As String) As String
        Dim i As Integer
        If st = "" Then
            ReplaceSpace = ""
        Else
            ReplaceSpace = ""
            Dim c As String
            For i = 1 To Len(st)
                c = Mid(st, i, 1)
                ' Both the half-width and the full-width space are replaced, one character at a
                ' time; an empty m deletes them, and "a b" with "_" gives "a_b".
                If c = " " Or c = "　" Then
                    c = m
                End If
                ReplaceSpace = ReplaceSpace & c
            Next
        End If
    End Function
    
    Public Function RemoveSpecialChar(ByRef s As String) As String
        Dim found As Short
        Dim j As Short
        Dim i As Integer
        Dim ch As String
        Dim sp(10) As String
        If Len(s) = 0 Then
            RemoveSpecialChar = ""
        Else
            sp(0) = "\"
            sp(1) = "/"
            sp(2) = ":"
            sp(3) = ","
            sp(4) = ";"
            sp(5) = "*"
            sp(6) = "?"
            sp(7) = """"
            sp(8) = "<"
            sp(9) = ">"
            sp(10) = "|"
            ' After a removal the next character shifts into position i and the increment skips
            ' it, so passes repeat until one removes nothing: "a::b" loses one colon per pass and
            ' ends as "ab". Because s is ByRef, the caller's variable is changed too.
            Do
                i = 1
                found = 0
                Do While i <= Len(s)
                    ch = Mid(s, i, 1)
                    For j = 0 To 10
                        If ch = sp(j) Then
                            s = Left(s, i - 1) & Right(s, Len(s) - i)
                            found = 1
                            Exit For
                        End If
                    Next
                    i = i + 1
                Loop
            Loop Until found = 0
            RemoveSpecialChar = s
        End If
    End Function
    
    ' Shows a folder chooser with Prompt as its description; returns the chosen folder, or "" when
    ' the user cancels.
    Public Function BrowseForFolder(ByVal hWnd As Integer, ByVal Prompt As String) As String
        ' The Using block disposes the dialog on both the OK and the cancel paths.
        Using dialog As New FolderBrowserDialog
            dialog.Description = Prompt
            If dialog.ShowDialog() = DialogResult.OK Then
                BrowseForFolder = dialog.SelectedPath
            Else
                BrowseForFolder = ""
            End If
        End Using
    End Function
    
End Module
