' Wraps Windows registry access for a key under HKEY_CLASSES_ROOT named by sectionKey, with
' valueKey and defaultValue naming the value and its fallback, so these write-only properties must
' be set before value, deleteValue or createSubKey are used. Reading value creates the section key
' if it is missing and returns the stored value or the default. Assigning value registers a shell
' open command for TS825.exe under the current user's Applications classes, but only when that
' application key already exists. SetDefaultIcon and SetFileType write file-type entries directly
' and do not use the stored keys.
Imports Microsoft.Win32

Public Class RegEdit
#Region " Variables "
    Private r_sectionKey As String = ""
    Private r_valueKey As String = ""
    Private r_defaultValue As Object
#End Region

#Region " Properties "
    Public WriteOnly Property sectionKey() As String
        Set(ByVal Value As String)
            r_sectionKey = Value
        End Set
    End Property

    Public WriteOnly Property valueKey() As String
        Set(ByVal Value As String)
            r_valueKey = Value
        End Set
    End Property

    Public WriteOnly Property defaultValue() As Object
        Set(ByVal Value As Object)
            r_defaultValue = Value
        End Set
    End Property

    Public Property value() As Object       'since value is read/write, it is Public
        Get
            Dim regKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(r_sectionKey, False)   'Open the subkey with only read access
            If regKey Is Nothing Then                                       'It does not exist: 
                createSubKey()                                              'create it!
                regKey = Registry.ClassesRoot.OpenSubKey(r_sectionKey, False)   'And re-open it with read-only access
            End If

            ' GetValue hands back r_defaultValue when r_valueKey is not present, so a newly
            ' created key yields the default.
            Dim res As Object = regKey.GetValue(r_valueKey, r_defaultValue) 'now actually read the value...
            regKey.Close()                                                  'close the subkey
            Return res
        End Get
        Set(ByVal Value As Object)
            Dim regKey As RegistryKey
            ' The probe only checks that HKCU\Software\Classes\Applications\TS825.exe exists and
            ' is closed at once; without it nothing below runs.
            Dim Ts825 As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Classes\Applications\TS825.exe", True)
            If Not (Ts825 Is Nothing) Then
                Ts825.Close()
                'efendim burada ben classes deki applications klasörünün altını doldurmaya çalışacağım
                'HKEY_CURRENT_USER\Software\Classes\Applications\TS825.exe
                If regKey Is Nothing Then                                  'Does not exist:
                    ' regKey has not been opened yet in this setter, so this branch runs on every
                    ' call and the section key is created and opened writable.
                    createSubKey()                                         'create it...
                    regKey = Registry.ClassesRoot.OpenSubKey(r_sectionKey, True)  '...and open it!
                End If

                Dim appNameSubKey As RegistryKey = Nothing
                Dim shellsubKey As RegistryKey = Nothing
                Dim opensubKey As RegistryKey = Nothing
                Dim commandsubKey As RegistryKey = Nothing
                Try
                    ' Each level of shell\open\command is created, closed, then reopened writable
                    ' by its full HKCU path, so each step needs the one before it; an exception at
                    ' any step skips the remaining levels.
                    regKey.CreateSubKey("TS825.exe").Close()

                    appNameSubKey = Registry.CurrentUser.OpenSubKey("Software\Classes\Applications\TS825.exe", True)
                    appNameSubKey.CreateSubKey("shell").Close()

                    shellsubKey = Registry.CurrentUser.OpenSubKey("Software\Classes\Applications\TS825.exe\shell", True)
                    shellsubKey.CreateSubKey("open").Close()

                    opensubKey = Registry.CurrentUser.OpenSubKey("Software\Classes\Applications\TS825.exe\shell\open", True)
                    opensubKey.CreateSubKey("command").Close()

                    commandsubKey = Registry.CurrentUser.OpenSubKey("Software\Classes\Applications\TS825.exe\shell\open\command", True)
                    ' The unnamed default value holds the command line, where the shell puts the
                    ' opened file's path in place of %1; AppPath must end with a separator since
                    ' nothing is inserted before TS825.exe.
                    commandsubKey.SetValue("", TanimFonksiyonlari.AppPath() & "TS825.exe %1")

                Catch ex As Exception

                Finally
                    ' Every key opened in the Try is closed here whether or not an exception
                    ' occurred.
                    If appNameSubKey IsNot Nothing Then appNameSubKey.Close()
                    If regKey IsNot Nothing Then regKey.Close()
                    If shellsubKey IsNot Nothing Then shellsubKey.Close()
                    If opensubKey IsNot Nothing Then opensubKey.Close()
                    If commandsubKey IsNot Nothing Then commandsubKey.Close()
                End Try
            End If

        End Set
    End Property
#End Region

    'Clears the love of our life!
    Public Sub deleteValue()
        ' A missing section key makes this do nothing, but DeleteValue called this way throws when
        ' valueKey does not exist, so the value must be present.
        Dim regKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(r_sectionKey, True)    'open with Write access
        If Not (regKey Is Nothing) Then
            regKey.DeleteValue(r_valueKey)
            regKey.Close()    'close the subkey
        End If
    End Sub

#Region " Private "
    Private Sub createSubKey()
        ' CreateSubKey also opens an existing key, so this is harmless when the section already
        ' exists; the handle is closed because callers reopen with the access they need.
        Dim subKey As RegistryKey = Registry.ClassesRoot.CreateSubKey(r_sectionKey)
        subKey.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Writes Icon as a value named DefaultIcon directly on the FileType key, and does nothing when
    ''' that key does not exist.
    ''' </summary>
    Public Sub SetDefaultIcon(ByVal FileType As String, ByVal Icon As String)
        Dim RootKey As RegistryKey = Registry.ClassesRoot
        Dim subkey As RegistryKey
        subkey = RootKey.OpenSubKey(FileType, True)
        If subkey IsNot Nothing Then
            subkey.SetValue("DefaultIcon", Icon)
            subkey.Close()
        End If
    End Sub
    ''' <summary>
    ''' Creates or opens the extension key under HKEY_CLASSES_ROOT and sets its default value to
    ''' FileType, linking the extension to that file type's key.
    ''' </summary>
    Public Sub SetFileType(ByVal extension As String, ByVal FileType As String)
        Dim RegK As RegistryKey = Registry.ClassesRoot
        Try
            Dim RegKe As RegistryKey = RegK.CreateSubKey(extension)
            RegKe.SetValue("", FileType)
            RegKe.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
