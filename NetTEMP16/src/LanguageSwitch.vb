' Loads interface text from XML files in the languageConfig folder under the startup path and
' applies it to this form, next to handlers that save two eight-entry offset arrays to user
' settings. A change of the language combo first stores the choice in LanguageDefine.xml. It then
' relabels every control whose Name appears in that language's Controls section. Last, it reloads
' the ShowText table, from which both list views' headers are rebuilt. Each language is read from
' AppResource_<language>.xml, or from AppResource_English.xml when that file does not exist.
Imports System.IO

Partial Public Class frmTEMPerHUM16
    Inherits System.Windows.Forms.Form

#Region "Form1 申明"

#End Region 'Form1 申明
#Region "Form1 主程序"

    ''' <summary>
    ''' Val reads only a leading number and ignores the rest, so "1.5abc" gives 1.5, while blank or
    ''' non-numeric text gives 0 rather than raising an error.
    ''' </summary>
    Private Sub btnAErrorCSave_Click(
                ByVal sender As System.Object,
                ByVal e As System.EventArgs) _
        Handles btnAErrorCSave.Click

        AError(0) = Val(txtAErroCA01.Text)
        AError(1) = Val(txtAErroCA02.Text)
        AError(2) = Val(txtAErroCA03.Text)
        AError(3) = Val(txtAErroCA04.Text)
        AError(4) = Val(txtAErroCA05.Text)
        AError(5) = Val(txtAErroCA06.Text)
        AError(6) = Val(txtAErroCA07.Text)
        AError(7) = Val(txtAErroCA08.Text)

        ' Indexes 0 to 7 go to ErrorA01 to ErrorA08 in order, and Save writes them so they are
        ' loaded again after a restart.
        My.Settings.ErrorA01 = AError(0)

        My.Settings.ErrorA02 = AError(1)
        My.Settings.ErrorA03 = AError(2)
        My.Settings.ErrorA04 = AError(3)
        My.Settings.ErrorA05 = AError(4)
        My.Settings.ErrorA06 = AError(5)
        My.Settings.ErrorA07 = AError(6)
        My.Settings.ErrorA08 = AError(7)
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Works like the A button, but for the B text boxes, the BError array and the ErrorB01 to
    ''' ErrorB08 settings, with the same Val parsing.
    ''' </summary>
    Private Sub btnBErrorSave_Click(
                 ByVal sender As System.Object,
                 ByVal e As System.EventArgs) _
         Handles btnBErrorSave.Click
        BError(0) = Val(txtBErroCA01.Text)
        BError(1) = Val(txtBErroCA02.Text)
        BError(2) = Val(txtBErroCA03.Text)
        BError(3) = Val(txtBErroCA04.Text)
        BError(4) = Val(txtBErroCA05.Text)
        BError(5) = Val(txtBErroCA06.Text)
        BError(6) = Val(txtBErroCA07.Text)
        BError(7) = Val(txtBErroCA08.Text)

        My.Settings.ErrorB01 = BError(0)
        My.Settings.ErrorB02 = BError(1)
        My.Settings.ErrorB03 = BError(2)
        My.Settings.ErrorB04 = BError(3)
        My.Settings.ErrorB05 = BError(4)
        My.Settings.ErrorB06 = BError(5)
        My.Settings.ErrorB07 = BError(6)
        My.Settings.ErrorB08 = BError(7)
        My.Settings.Save()

    End Sub


    Private Sub cboLanguage_SelectedIndexChanged(
                ByVal sender As Object,
                ByVal e As System.EventArgs) _
        Handles cboLanguage.SelectedIndexChanged
        ' Selection changes raised before isFormLoadOver becomes True return here, so the stored
        ' default language is not rewritten and no controls are relabelled during load.
        If isFormLoadOver = False Then Exit Sub
        ' The order matters: the choice is saved first, then control texts are set, then
        ' htShowText is reloaded, because the header code below reads htShowText. The selected
        ' value is also the suffix of the resource file name, so "German" opens
        ' AppResource_German.xml if it exists.
        LanguageSwitch.WriteDefaultLanguage(CStr(cboLanguage.SelectedValue))
        LanguageSwitch.getNames(Me, CStr(cboLanguage.SelectedValue))
        ' htShowText is replaced as a whole, so keys that the new language file does not define
        ' now give Nothing headers.
        htShowText = LanguageSwitch.ReadShowTextResource(Me.Name, CStr(cboLanguage.SelectedValue))
        ' Columns are cleared before being re-added; without this each language change would
        ' append ten more headers. Subitems line up by position, so keep this column order the
        ' same in both lists and as the load builds them.
        lvwA.Columns.Clear()
        ' Widths total 60+101+79+76+73+90+60+60+60+112 = 771 pixels. A key missing from the
        ' ShowText section gives a Nothing header text.
        lvwA.Columns.Add(indexHtValue(htShowText, "NO"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Temperature"), 101, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Max"), 79, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Min"), 76, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Avg"), 73, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "HUMhum"), 90, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "HUMmax"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "HUMmin"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "HUMavg"), 60, HorizontalAlignment.Center)
        lvwA.Columns.Add(indexHtValue(htShowText, "Nickname"), 112, HorizontalAlignment.Center)
        ' Same ten columns and widths as lvwA, so the two channel groups stay aligned.
        lvwB.Columns.Clear()
        lvwB.Columns.Add(indexHtValue(htShowText, "NO"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Temperature"), 101, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Max"), 79, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Min"), 76, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Avg"), 73, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "HUMhum"), 90, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "HUMmax"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "HUMmin"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "HUMavg"), 60, HorizontalAlignment.Center)
        lvwB.Columns.Add(indexHtValue(htShowText, "Nickname"), 112, HorizontalAlignment.Center)

    End Sub

    Private Sub lvw_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwA.VisibleChanged, lvwB.VisibleChanged
        ' For Mono: a list whose columns were re-added while its tab was hidden draws no header
        ' until it is laid out again, which setting its view does once it is shown.
        Dim lvw As ListView = CType(sender, ListView)
        ' Going to List and back to Details leaves the view as it was, but it forces the layout
        ' pass that brings the header back.
        If lvw.Visible Then
            lvw.View = View.List
            lvw.View = View.Details
        End If
    End Sub

    Private Sub frmTEMPerHUM16_KeyDown(
                ByVal sender As Object,
                ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles Me.KeyDown
        ' Other modifiers are not checked, so Ctrl+Shift+F9 also toggles the label.
        If (e.Control) Then
            If (e.KeyCode = Keys.F9) Then
                labInfo.Visible = Not labInfo.Visible
            End If
        End If
    End Sub
#End Region
End Class

#Region " 公用函数体 "

''' <summary>
''' Shared helpers that read the language list, the default language and per-form text tables from
''' XML files under the startup path, and write form control texts from them.
''' </summary>
Public Class LanguageSwitch

    ''' <summary>
    ''' Builds a table with the columns languageName and languageValue from each LanguageList/Item
    ''' in AppConfig.xml, taken from its Language and value attributes. Items with an empty Language
    ''' are skipped. An item without either attribute gives Nothing, and the NullReferenceException
    ''' that follows is not a FormatException, so it reaches the caller.
    ''' </summary>
    Public Shared Function GetLanguageList() As DataTable
        Dim doc As Xml.XmlDocument
        Dim dt As New DataTable("dtLanguageList")
        ''创建集合,在集合上添加两列
        dt.Columns.Add("languageName", GetType(String))
        dt.Columns.Add("languageValue", GetType(String))
        Dim root As Xml.XmlNode
        Dim itemNodeList As Xml.XmlNodeList
        Dim itemNode As Xml.XmlNode
        Dim Language As Xml.XmlNode
        Dim value As Xml.XmlNode

        Dim reader As Xml.XmlReader = Nothing
        Dim sPath As String = Application.StartupPath
        reader = New Xml.XmlTextReader(sPath & "\languageConfig\AppConfig.xml")
        doc = New Xml.XmlDocument()
        doc.Load(reader)
        root = doc.DocumentElement
        itemNodeList = root.SelectNodes("LanguageList/Item")
        For Each itemNode In itemNodeList
            Try
                Language = itemNode.SelectSingleNode("@Language")
                value = itemNode.SelectSingleNode("@value")
                If Language.InnerText = "" Then
                Else
                    dt.Rows.Add(Language.InnerText, value.InnerText)
                End If
            Catch ex As FormatException
                System.Console.WriteLine(ex.ToString())
            End Try
        Next
        reader.Close()
        Return dt
    End Function
    ''' <summary>
    ''' 读取Language Define资源文件
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Shared Function ReadDefaultLanguage() As String
        ' Returns the text of the root's DefaultLanguage child, or an empty string when that
        ' element is empty. If the element is absent, Language is Nothing and reading InnerText
        ' throws.
        Dim reader As New Xml.XmlTextReader(Application.StartupPath & "\languageConfig\LanguageDefine.xml")
        Dim doc As New Xml.XmlDocument
        doc.Load(reader)
        Dim root As Xml.XmlNode = doc.DocumentElement
        Dim Language As Xml.XmlNode
        Language = root.SelectSingleNode("DefaultLanguage")
        Dim result As String = ""
        If Language.InnerText = "" Then
        Else
            result = Language.InnerText
        End If
        reader.Close()
        Return result
    End Function
    ''' <summary>
    ''' 写入Language Define资源文件
    ''' </summary>
    ''' <param name="lang"></param>
    ''' <remarks></remarks>
    Shared Sub WriteDefaultLanguage(ByVal lang As String)
        ' DataSet inference reads a root element with simple child elements as a one-row table
        ' named after it. So the root must be named Language, and DefaultLanguage becomes a
        ' column, which is the same root/DefaultLanguage path that ReadDefaultLanguage reads. Only
        ' the first row is changed.
        Dim Ds As New DataSet
        Ds.ReadXml(Application.StartupPath & "\languageConfig\LanguageDefine.xml")
        Dim Dt As DataTable = Ds.Tables("Language")
        Dt.Rows(0).Item("DefaultLanguage") = lang
        Ds.AcceptChanges()
        ' WriteXml rewrites the whole file from the DataSet.
        Ds.WriteXml(Application.StartupPath & "\languageConfig\LanguageDefine.xml")
    End Sub
    ''' <summary>
    ''' 根据窗体名称读取资源文件
    ''' </summary>
    ''' <param name="frmName"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>

    Private Shared Function ReadResource(ByVal frmName As String, ByVal lang As String) As Hashtable
        ' Gives the control-name to text map for one form and language, which getNames applies to
        ' control Text.
        Dim ht As New Hashtable
        Dim resFile As System.IO.FileInfo
        Dim reader As Xml.XmlReader = Nothing
        Dim sPath As String = Application.StartupPath
        ' Windows accepts the mixed slashes. For example, lang "Chinese" looks for the file
        ' languageConfig/AppResource_Chinese.xml and falls back to the English file when it is
        ' missing. An empty lang looks for "AppResource_.xml".
        resFile = New FileInfo(sPath & "\languageConfig/AppResource_" & lang & ".xml")
        If resFile.Exists = False Then
            reader = New Xml.XmlTextReader(sPath & "\languageConfig/AppResource_English.xml")
        Else
            reader = New Xml.XmlTextReader(sPath & "\languageConfig/AppResource_" & lang & ".xml")
        End If
        Dim doc As New Xml.XmlDocument
        doc.Load(reader)
        Dim root As Xml.XmlNode = doc.DocumentElement
        Dim itemNodeList As Xml.XmlNodeList
        Dim itemNode As Xml.XmlNode
        Dim name As Xml.XmlNode
        Dim text As Xml.XmlNode

        ' Selects Form elements whose Name child element (not an attribute) equals frmName, then
        ' their Controls/Control children. Hashtable.Add throws ArgumentException on a repeated
        ' name, and the FormatException handler does not catch it, so one duplicate ends the whole
        ' read.
        itemNodeList = root.SelectNodes("Form[Name='" & frmName & "']/Controls/Control")
        For Each itemNode In itemNodeList
            Try
                name = itemNode.SelectSingleNode("@name")
                text = itemNode.SelectSingleNode("@text")
                If name.InnerText = "" Then
                Else
                    ht.Add(name.InnerText, text.InnerText)
                End If
            Catch ex As FormatException
                System.Console.WriteLine(ex.ToString())
            End Try
        Next
        reader.Close()
        Return ht
    End Function

    ''' <summary>
    ''' 读取区域内的控件
    ''' </summary>
    ''' <param name="frmName"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ReadShowTextResource(ByVal frmName As String, ByVal lang As String) As Hashtable
        ' Same file choice and parsing as ReadResource, but it reads
        ' ShowText[Name=...]/Items/Item. The result is used for text that is not a control's Text,
        ' such as list view column headers.
        Dim ht As New Hashtable
        Dim resFile As System.IO.FileInfo
        Dim reader As Xml.XmlReader = Nothing
        Dim sPath As String = Application.StartupPath

        resFile = New FileInfo(sPath & "\languageConfig/AppResource_" & lang & ".xml")
        If resFile.Exists = False Then
            reader = New Xml.XmlTextReader(sPath & "\languageConfig/AppResource_English.xml")
        Else
            reader = New Xml.XmlTextReader(sPath & "\languageConfig/AppResource_" & lang & ".xml")
        End If
        Dim doc As New Xml.XmlDocument
        doc.Load(reader)
        Dim root As Xml.XmlNode = doc.DocumentElement
        Dim itemNodeList As Xml.XmlNodeList
        Dim itemNode As Xml.XmlNode
        Dim name As Xml.XmlNode
        Dim text As Xml.XmlNode

        itemNodeList = root.SelectNodes("ShowText[Name='" & frmName & "']/Items/Item")
        For Each itemNode In itemNodeList
            Try
                name = itemNode.SelectSingleNode("@name")
                text = itemNode.SelectSingleNode("@text")
                If name.InnerText = "" Then
                Else
                    ht.Add(name.InnerText, text.InnerText)
                End If
            Catch ex As FormatException
                System.Console.WriteLine(ex.ToString())
            End Try
        Next
        reader.Close()
        Return ht
    End Function
    ''' <summary>
    ''' 获取窗体控件
    ''' </summary>
    ''' <param name="form"></param>
    ''' <param name="language"></param>
    ''' <remarks></remarks>
    Shared Sub getNames(ByVal form As Form, ByVal language As String)
        ' At the top level, Panel, GroupBox and TabControl are descended. The type test compares
        ' exact full type names, so a subclass such as FlowLayoutPanel is not descended.
        Dim ht As Hashtable = ReadResource(form.Name, language)
        Dim controls As Control.ControlCollection = form.Controls
        ' Any exception while walking the controls is only written to the console, and controls
        ' after the failing one keep their old text.
        Try
            Dim ctl As Windows.Forms.Control
            For Each ctl In controls
                If ctl.GetType().ToString() = "System.Windows.Forms.Panel" Then
                    GetSubControls(ctl.Controls, ht)
                ElseIf ctl.GetType().ToString() = "System.Windows.Forms.GroupBox" Then
                    GetSubControls(ctl.Controls, ht)
                ElseIf ctl.GetType().ToString() = "System.Windows.Forms.TabControl" Then
                    GetSubControls(ctl.Controls, ht)
                End If
                ' A container is relabelled after its children, if its own Name is also a key.
                If ht.Contains(ctl.Name) Then
                    ctl.Text = indexHtValue(ht, ctl.Name)
                End If
            Next
        Catch e As Exception
            System.Console.WriteLine(e.ToString())
        End Try


    End Sub

    ''' <summary>
    ''' Returns the value of the entry whose key equals key, or Nothing when no key matches. The
    ''' scan walks the table entry by entry, so each lookup costs time in proportion to the table's
    ''' size, unlike direct Hashtable indexing.
    ''' </summary>
    Public Shared Function indexHtValue(ByVal ht As Hashtable, ByVal key As String) As String
        Dim entry As DictionaryEntry
        Dim hte As IDictionaryEnumerator
        hte = ht.GetEnumerator()
        Do While (hte.MoveNext())
            entry = hte.Current()
            If entry.Key = key Then
                Return CType(entry.Value, String)
            End If
        Loop
        Return Nothing
    End Function
    ''' <summary>
    ''' 获取Panel GroupBox下控件
    ''' </summary>
    ''' <param name="controls"></param>
    ''' <param name="Htable"></param>
    ''' <remarks></remarks>
    Private Shared Sub GetSubControls(ByVal controls As Control.ControlCollection, ByVal Htable As Hashtable)
        ' Unlike getNames, this level descends TabPage but not TabControl, so a TabControl nested
        ' inside a Panel or GroupBox gets only its own Text, and its pages are not walked.
        Dim ctl As Windows.Forms.Control
        For Each ctl In controls
            If ctl.GetType().ToString() = "System.Windows.Forms.Panel" Then
                GetSubControls(ctl.Controls, Htable)
            ElseIf ctl.GetType().ToString() = "System.Windows.Forms.GroupBox" Then
                GetSubControls(ctl.Controls, Htable)
            ElseIf ctl.GetType().ToString() = "System.Windows.Forms.TabPage" Then
                GetSubControls(ctl.Controls, Htable)
            End If
            If Htable.Contains(ctl.Name) Then
                ctl.Text = indexHtValue(Htable, ctl.Name)
            End If
        Next
    End Sub

End Class

#End Region
