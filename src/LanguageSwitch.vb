' Loads interface text for Windows Forms from XML files in a languageConfig folder beside the
' executable, and stores the chosen default language there. GetLanguageList and
' ReadDefaultLanguage supply the available languages and the saved choice, and
' WriteDefaultLanguage rewrites that choice. ReadResource and ReadShowTextResource turn one form's
' section of AppResource_<language>.xml into name-to-text Hashtables. getNames walks a form's
' control tree through GetSubControls and sets the Text of each visited control whose Name has an
' entry, fetching it with indexHtValue. Each read opens its own reader, so calls share no state.
Imports System.IO
Imports System.Xml
Imports System.Windows.Forms.Form
Imports System.Collections
Imports System.Data


''' <summary>
''' Class LanguageSwitch
''' </summary>
''' <remarks></remarks>
Public Class LanguageSwitch

    ''' <summary>
    ''' get Language list
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetLanguageList() As DataTable
        ' Each Item gives one row: its Language attribute becomes languageName and its value
        ' attribute becomes languageValue.
        Dim dtLanguageList As New DataTable("dtLanguageList")
        'Use to reading
        Dim reader As XmlReader = Nothing
        Dim xdoc As XmlDocument
        With dtLanguageList
            .Columns.Add("languageName", GetType(String))
            .Columns.Add("languageValue", GetType(String))
        End With

        Dim xe As XmlNode
        Dim xnl As XmlNodeList
        Dim startPath As String
        Dim path As String
        Dim xn As XmlNode

        startPath = Application.StartupPath
        path = startPath + "\languageConfig\AppConfig.xml"

        'Create an XmlTextReader  
        Dim textReader As New XmlTextReader(path)
        ' Setting XmlResolver to Nothing stops the reader from fetching external DTDs or entities
        ' named in the file; every XmlTextReader in this class does the same.
        textReader.XmlResolver = Nothing
        reader = textReader
        xdoc = New XmlDocument

        Try
            'Load data into memory generate XmlDocument object  
            xdoc.Load(reader)
            xe = xdoc.DocumentElement
            'navigation node 
            xnl = xe.SelectNodes("LanguageList/Item")

            ' Only Item elements under a LanguageList child of the root are read, in document
            ' order, so the rows keep the file's order. For example, Language="A" value="B"
            ' becomes the row (A, B), and an Item with an empty Language attribute is skipped.
            For Each xn In xnl
                Dim xaLanguage As XmlNode
                Dim xaValue As XmlNode
                Try
                    xaLanguage = xn.SelectSingleNode("@Language")
                    xaValue = xn.SelectSingleNode("@value")

                    If xaLanguage.InnerText <> "" Then
                        dtLanguageList.Rows.Add(xaLanguage.InnerText, xaValue.InnerText)
                    End If
                Catch ex As FormatException
                    Console.WriteLine(ex.ToString())
                    Continue For
                End Try
            Next
        Finally
            ' The Finally closes the file even when Load throws on malformed XML, and that
            ' exception still reaches the caller.
            reader.Close()
        End Try
        Return dtLanguageList

    End Function

    ''' <summary>
    ''' read default language
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ReadDefaultLanguage() As String
        Dim reader As XmlTextReader = New XmlTextReader(Application.StartupPath + "\languageConfig/LanguageDefine.xml")
        reader.XmlResolver = Nothing
        Dim xdoc As XmlDocument = New XmlDocument
        xdoc.Load(reader)

        Dim defaultLang As String
        Dim xe As XmlNode
        Dim xn As XmlNode
        xe = xdoc.DocumentElement
        'navigation node
        xn = xe.SelectSingleNode("DefaultLanguage")
        ' English is the result when DefaultLanguage is present but empty, which matches the
        ' fallback file that ReadResource and ReadShowTextResource use.
        defaultLang = "English"
        If xn.InnerText <> "" Then
            defaultLang = xn.InnerText
        End If
        'close reader
        reader.Close()

        Return defaultLang
    End Function

    ''' <summary>
    ''' write default language
    ''' </summary>
    ''' <param name="lang"></param>
    ''' <remarks></remarks>
    Public Shared Sub WriteDefaultLanguage(ByVal lang As String)
        ' ReadXml infers tables and columns from the file's own elements, so the Language table
        ' and DefaultLanguage column exist only if the file's element names produce them.
        Dim ds As New DataSet()
        ' The file must yield a Language table with a DefaultLanguage column and at least one row,
        ' and only the first row is changed.
        ds.ReadXml(Application.StartupPath + "\languageConfig/LanguageDefine.xml")

        Dim dt As DataTable = ds.Tables("Language")
        dt.Rows(0).Item("DefaultLanguage") = lang

        ds.AcceptChanges()

        ' WriteXml replaces the whole file with the DataSet's serialization, so the file
        ' afterwards has the layout the DataSet writes rather than its original text.
        ds.WriteXml(Application.StartupPath + "\languageConfig/LanguageDefine.xml")

    End Sub

    ''' <summary>
    ''' read resource
    ''' </summary>
    ''' <param name="frmName"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function ReadResource(ByVal frmName As String, ByVal lang As String) As Hashtable
        Dim htResources As New Hashtable
        'Use to reading
        Dim reader As XmlReader = Nothing
        Dim startPath As String
        Dim path As String
        Dim file As System.IO.FileInfo

        startPath = Application.StartupPath
        path = startPath + "\languageConfig/AppResource_" + lang + ".xml"
        file = New IO.FileInfo(path)

        ' When there is no file for lang, the English file is used instead. For example, lang
        ' "French" with no AppResource_French.xml loads AppResource_English.xml.
        If file.Exists = False Then
            path = startPath + "\languageConfig/AppResource_English.xml"
        End If
        Dim textReader As New XmlTextReader(path)
        textReader.XmlResolver = Nothing
        reader = textReader

        Try
            Dim xdoc As XmlDocument = New XmlDocument
            xdoc.Load(reader)
            Dim xe As XmlNode = xdoc.DocumentElement
            'navigation node locate according to the form attr name
            Dim xnl As XmlNodeList = xe.SelectNodes("Form[Name='" + frmName + "']/Controls/Control")

            ' The predicate Name='...' tests a child element called Name, not an attribute, so
            ' only Form elements that contain <Name>frmName</Name> match; no match gives an empty
            ' table.
            For Each xn As XmlNode In xnl
                Try
                    Dim xaName As XmlNode = xn.SelectSingleNode("@name")
                    Dim xaText As XmlNode = xn.SelectSingleNode("@text")
                    ' Hashtable.Add throws ArgumentException on a repeated name; the
                    ' FormatException handler does not catch it, so it leaves this method once the
                    ' Finally has closed the reader.
                    If xaName.InnerText <> "" Then htResources.Add(xaName.InnerText, xaText.InnerText)
                Catch ex As FormatException
                    Console.WriteLine(ex.ToString())
                    Continue For
                End Try
            Next

        Finally
            'close reader
            reader.Close()
        End Try
        Return htResources
    End Function

    ''' <summary>
    ''' Read  ShowText Resource 
    ''' </summary>
    ''' <param name="frmName"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ReadShowTextResource(ByVal frmName As String, ByVal lang As String) As Hashtable
        Dim htShowtextResources As New Hashtable
        'Use to reading
        Dim reader As XmlReader = Nothing
        Dim path As String
        Dim startPath As String
        Dim file As System.IO.FileInfo

        startPath = Application.StartupPath

        path = startPath + "\languageConfig/AppResource_" + lang + ".xml"
        file = New IO.FileInfo(path)

        If file.Exists = False Then
            path = startPath + "\languageConfig/AppResource_English.xml"
        End If
        Dim textReader As New XmlTextReader(path)
        textReader.XmlResolver = Nothing
        reader = textReader

        Try
            'Create an XmlDocument 
            Dim xdoc As XmlDocument = New XmlDocument()
            xdoc.Load(reader)

            'Load data into memory generate XmlDocument object
            Dim xe As XmlNode = xdoc.DocumentElement

            'navigation node locate according to the form attr name  
            Dim xnl As XmlNodeList = xe.SelectNodes("ShowText[Name='" + frmName + "']/Items/Item")

            ' This is the same lookup as ReadResource but under ShowText[Name=...]/Items/Item, for
            ' texts looked up by key rather than by control, such as the list headers ShowLanguage
            ' requests.
            For Each xn As XmlNode In xnl
                Try
                    Dim xaName As XmlNode = xn.SelectSingleNode("@name")
                    Dim xaText As XmlNode = xn.SelectSingleNode("@text")

                    If xaName.InnerText <> "" Then htShowtextResources.Add(xaName.InnerText, xaText.InnerText)
                Catch ex As FormatException
                    Console.WriteLine(ex.ToString())
                    Continue For
                End Try
            Next
        Finally
            'close reader
            reader.Close()
        End Try
        Return htShowtextResources
    End Function

    ''' <summary>
    ''' get Names
    ''' </summary>
    ''' <param name="form"></param>
    ''' <param name="language"></param>
    ''' <remarks></remarks>
    Public Shared Sub getNames(ByVal form As Form, ByVal language As String)
        Dim Htable As Hashtable = ReadResource(form.Name, language)

        'Get  the control collection of the form
        Dim controls As Control.ControlCollection = form.Controls
        Try
            For Each c As Control In controls
                ' Types are matched by exact full name, so classes derived from Panel, GroupBox or
                ' TabControl are not descended into. At this level a TabControl's children are its
                ' TabPages, which GetSubControls then enters.
                If (c.GetType.ToString() = "System.Windows.Forms.Panel") Then
                    GetSubControls(c.Controls, Htable)
                ElseIf (c.GetType.ToString() = "System.Windows.Forms.GroupBox") Then
                    GetSubControls(c.Controls, Htable)
                ElseIf (c.GetType.ToString() = "System.Windows.Forms.TabControl") Then
                    GetSubControls(c.Controls, Htable)
                End If

                ' A control with no entry keeps its current Text. A container's own Text is set
                ' after its children.
                If Htable.Contains(c.Name) Then c.Text = indexHtValue(Htable, c.Name)
            Next
        Catch ex As Exception
            Console.WriteLine(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' index HtValue
    ''' </summary>
    ''' <param name="ht"></param>
    ''' <param name="key"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function indexHtValue(ByVal ht As Hashtable, ByVal key As String) As String
        ' Scans every entry and compares keys with =, so cost grows with table size; returns
        ' Nothing when no key matches.
        Dim de As DictionaryEntry
        Dim eHT As IDictionaryEnumerator = ht.GetEnumerator
        While eHT.MoveNext
            de = CType(eHT.Current, DictionaryEntry)
            If de.Key = key Then Return de.Value
        End While
        Return Nothing
    End Function

    ''' <summary>
    ''' get  control value 
    ''' </summary>
    ''' <param name="controls"></param>
    ''' <param name="Htable"></param>
    ''' <remarks></remarks>
    Private Shared Sub GetSubControls(ByVal controls As Control.ControlCollection, ByVal Htable As Hashtable)
        For Each c As Control In controls
            ' At this depth the recursion enters Panel, GroupBox and TabPage. A TabControl nested
            ' in one of these gets its own Text, but its pages are not visited. Exceptions here
            ' are not caught locally and pass up to the handler in getNames.
            If (c.GetType.ToString() = "System.Windows.Forms.Panel") Then
                GetSubControls(c.Controls, Htable)
            ElseIf (c.GetType.ToString() = "System.Windows.Forms.GroupBox") Then
                GetSubControls(c.Controls, Htable)
            ElseIf (c.GetType.ToString() = "System.Windows.Forms.TabPage") Then
                GetSubControls(c.Controls, Htable)
            End If

            If Htable.Contains(c.Name) Then c.Text = indexHtValue(Htable, c.Name)
        Next
    End Sub

End Class
