''' <summary>
''' Holds the shared registration state (name, serial, whether the licence is confirmed, and the
''' version) and the helpers the forms use. The helpers cover a string checksum, text-to-hex and
''' colour hex conversions, recursive filling of Main.listFiles from a folder, an online licence
''' check through EasyHttp, and opening web pages. Guenine only returns its answer and does not set
''' the registration fields itself.
''' </summary>
Module General
    Public Software_Name As String
    Public Software_Serial As String
    Public Software_Guenine As Boolean = False
    Public Software_Version As String = "1.0"

    Public Function Checksum(ByVal value As String)
        Dim s As String = "                   azertyuiopqsdfghjklmwxcvbnAZERTYUIOPQSDFGHJKLMWXCVBN0123456789"
        Dim p As Integer = 1
        Dim v As Integer = 0
        For c As Integer = 0 To value.Length - 1
            v = s.IndexOf(value.Substring(c, 1))
            ' Each character adds v²·c³·length, where v is its index in s (-1 when absent) and c
            ' is its position, so the first character never counts. For example, "az" has length 2
            ' and 'z' has v=20 at c=1, which adds 800 and gives p=801.
            p += v * value.Length * c * v * c * c
        Next
        Return p
    End Function

    Public Function StrToHex(ByVal str As String) As String
        Dim strch As String = String.Empty
        Dim strHex As String
        Dim strHexS As String = String.Empty

        For i As Integer = 1 To str.Length
            strch = Mid(str, i, 1)
            strHex = Hex(Asc(strch))

            ' E9 is swapped for 82 before padding. Every other character becomes its two-digit
            ' code, so "A" gives "41" and a tab gives "09".
            If strHex = "E9" Then
                strHex = "82"
            End If
            If Len(strHex) = 1 Then
                strHexS = strHexS & "0" & strHex
            Else
                strHexS = strHexS & strHex
            End If
        Next
        Return strHexS
    End Function

    Public Sub AddFolder(ByVal Path As String)
        Dim IsExist As Boolean = False

        ' Fills subfolders depth first before this folder's own files. A file is skipped when its
        ' full path already appears in the second column of any list item.
        Dim di As New IO.DirectoryInfo(Path)
        'recurse on any subdirectories
        For Each d As IO.DirectoryInfo In di.GetDirectories
            AddFolder(d.FullName)
        Next
        'process files in current directory
        For Each fi As IO.FileInfo In di.GetFiles
            For Each item As ListViewItem In Main.listFiles.Items
                If item.SubItems(1).Text = fi.FullName Then
                    IsExist = True
                End If
            Next

            If IsExist = False Then
                Dim newItem As New ListViewItem
                newItem.Text = fi.Name
                newItem.SubItems.Add(fi.FullName)
                Main.listFiles.Items.Add(newItem)
            End If

            IsExist = False
        Next
    End Sub

    Public Sub GetRGBColor(ByVal strColor As String, ByRef colorR As Integer, ByRef colorG As Integer, ByRef colorB As Integer)
        ' Expects text like "#FF8000": the first character is dropped, then each pair is parsed as
        ' hex through the "&H" prefix, which gives 255, 128 and 0.
        strColor = strColor.Substring(1)
        colorR = "&H" & strColor.Substring(0, 2)
        colorG = "&H" & strColor.Substring(2, 2)
        colorB = "&H" & strColor.Substring(4, 2)
    End Sub

    Public Function GetHexColor(ByVal colorR As Integer, ByVal colorG As Integer, ByVal colorB As Integer)
        Dim colorBlue As String
        Dim colorGreen As String
        Dim colorRed As String

        ' Each component is padded to two hex digits, so 255, 128 and 5 give "FF8005", with no
        ' leading "#".
        If Len(Hex(colorR)) = 1 Then
            colorRed = "0" & Hex(colorR)
        Else
            colorRed = Hex(colorR)
        End If

        If Len(Hex(colorG)) = 1 Then
            colorGreen = "0" & Hex(colorG)
        Else
            colorGreen = Hex(colorG)
        End If

        If Len(Hex(colorB)) = 1 Then
            colorBlue = "0" & Hex(colorB)
        Else
            colorBlue = Hex(colorB)
        End If

        Return colorRed & colorGreen & colorBlue
    End Function

    Public Function Guenine(ByVal strName As String, ByVal strSerial As String) As Boolean
        Dim str As String

        str = EasyHttp.Send("http://api.pritelinsoftware.com/index.php", "cmd=guenine&name=" & strName & "&serial=" & strSerial, EasyHttp.HTTPMethod.HTTP_POST)

        ' Only the exact reply "True" counts as genuine and any other text gives False, while
        ' network and HTTP errors come back as exceptions from Send.
        If str = "True" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Opens a web page in the default browser. Mono's shell execution doesn't hand a URL on to
    ''' the desktop ("Cannot find the specified file"), so xdg-open is asked then.
    ''' </summary>
    Public Sub OpenWebPage(ByVal startInfo As ProcessStartInfo)
        Try
            Process.Start(startInfo)
        Catch ex As System.ComponentModel.Win32Exception
            Process.Start("xdg-open", startInfo.FileName)
        End Try
    End Sub
End Module
