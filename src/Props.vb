' The properties of each kind of object, as Initial and the handlers write and read them. The
' values are the program's own strings ("Yes"/"No", "0; 175; 234;", "segoe ui"...). A property
' that changes what the screen shows takes effect on the control as it is written; the others
' keep the value they were given.

''' <summary>What every object of a window has.</summary>
Public Class ObjProps
    Public Property Name As String
    Public Property Index As String
    Public Property Tag As String
    Public Property Enabled As String
End Class

''' <summary>A memory cell: its value is a number or a text.</summary>
Public Class MemoryProps
    Inherits ObjProps
    Public Property X As String
    Public Property Y As String
    Public Property Value As Object
End Class

''' <summary>What windows, labels, text panes and combo boxes have.</summary>
Public MustInherit Class ControlProps
    Inherits ObjProps
    Protected ReadOnly c As Control
    Private loaded As Boolean
    Private visibleValue, backColorValue, foreColorValue, contextMenuStripValue As String

    Sub New(control As Control)
        c = control
    End Sub

    Public Property MaximumHeight As String
    Public Property MaximumWidth As String
    Public Property MinimumHeight As String
    Public Property MinimumWidth As String
    Public Property TabIndex As String
    Public Property TabStop As String
    Public Property ToolTip As String

    ''' <summary>The context menu ("Nothing": none).</summary>
    Public Property ContextMenuStrip(byName As Boolean) As String
        Get
            Return contextMenuStripValue
        End Get
        Set(value As String)
            contextMenuStripValue = value
        End Set
    End Property

    Public Property X As String
        Get
            Return c.Left
        End Get
        Set(value As String)
            c.Left = ToDouble(value)
        End Set
    End Property

    Public Property Y As String
        Get
            Return c.Top
        End Get
        Set(value As String)
            c.Top = ToDouble(value)
        End Set
    End Property

    Public Property Width As String
        Get
            Return c.Width
        End Get
        Set(value As String)
            c.Width = ToDouble(value)
        End Set
    End Property

    Public Property Height As String
        Get
            Return c.Height
        End Get
        Set(value As String)
            c.Height = ToDouble(value)
        End Set
    End Property

    Public Property Text As String
        Get
            Return c.Text
        End Get
        Set(value As String)
            c.Text = value
        End Set
    End Property

    Public Property BackColor As String
        Get
            Return backColorValue
        End Get
        Set(value As String)
            backColorValue = value
            c.BackColor = ToColor(value)
        End Set
    End Property

    Public Property ForeColor As String
        Get
            Return foreColorValue
        End Get
        Set(value As String)
            foreColorValue = value
            c.ForeColor = ToColor(value)
        End Set
    End Property

    ''' <summary>Shown or hidden once the object is loaded, so it appears with its final values.</summary>
    Public Property Visible As String
        Get
            Return visibleValue
        End Get
        Set(value As String)
            visibleValue = value
            If loaded Then c.Visible = DaOrNet(value)
        End Set
    End Property

    Public Sub Load()
        loaded = True
        c.Visible = DaOrNet(visibleValue)
    End Sub
End Class

''' <summary>What the objects on a window (labels, text panes, combo boxes) have besides.</summary>
Public MustInherit Class ChildProps
    Inherits ControlProps
    Private fontFamilyValue, fontSizeValue, fontBoldValue, fontItalicValue, fontStrikeoutValue, fontUnderlineValue As String

    Sub New(control As Control)
        MyBase.New(control)
    End Sub

    Public Property Anchor As String
    Public Property Dock As String

    Public Property FontFamily As String
        Get
            Return fontFamilyValue
        End Get
        Set(value As String)
            fontFamilyValue = value
            ApplyFont()
        End Set
    End Property

    Public Property FontSize As String
        Get
            Return fontSizeValue
        End Get
        Set(value As String)
            fontSizeValue = value
            ApplyFont()
        End Set
    End Property

    Public Property FontBold As String
        Get
            Return fontBoldValue
        End Get
        Set(value As String)
            fontBoldValue = value
            ApplyFont()
        End Set
    End Property

    Public Property FontItalic As String
        Get
            Return fontItalicValue
        End Get
        Set(value As String)
            fontItalicValue = value
            ApplyFont()
        End Set
    End Property

    Public Property FontStrikeout As String
        Get
            Return fontStrikeoutValue
        End Get
        Set(value As String)
            fontStrikeoutValue = value
            ApplyFont()
        End Set
    End Property

    Public Property FontUnderline As String
        Get
            Return fontUnderlineValue
        End Get
        Set(value As String)
            fontUnderlineValue = value
            ApplyFont()
        End Set
    End Property

    ' A part not written yet keeps the control's own.
    Private Sub ApplyFont()
        Dim style As FontStyle = FontStyle.Regular
        If DaOrNet(fontBoldValue) Then style = style Or FontStyle.Bold
        If DaOrNet(fontItalicValue) Then style = style Or FontStyle.Italic
        If DaOrNet(fontStrikeoutValue) Then style = style Or FontStyle.Strikeout
        If DaOrNet(fontUnderlineValue) Then style = style Or FontStyle.Underline
        c.Font = New Font(If(fontFamilyValue, c.Font.Name), If(fontSizeValue Is Nothing, c.Font.Size, CSng(ToDouble(fontSizeValue))), style)
    End Sub

    ''' <summary>"3d", "Nothing" (none), or any other value for a single line.</summary>
    Protected Shared Function ToBorderStyle(value As String) As BorderStyle
        Select Case UCase(value)
            Case "3D" : Return Windows.Forms.BorderStyle.Fixed3D
            Case "NOTHING" : Return Windows.Forms.BorderStyle.None
        End Select
        Return Windows.Forms.BorderStyle.FixedSingle
    End Function
End Class

Public Class LabelProps
    Inherits ChildProps
    Private ReadOnly lb As System.Windows.Forms.Label
    Private borderStyleValue, textAlignValue As String

    Sub New(label As System.Windows.Forms.Label)
        MyBase.New(label)
        lb = label
    End Sub

    Public Property AutoEllipsis As String
    Public Property BackgroundImage As String
    Public Property BackgroundImageLayout As String
    Public Property Cursor As String
    Public Property Image As String
    Public Property ImageAlign As String
    Public Property PaddingBottom As String
    Public Property PaddingLeft As String
    Public Property PaddingRight As String
    Public Property PaddingTop As String

    Public Property BorderStyle As String
        Get
            Return borderStyleValue
        End Get
        Set(value As String)
            borderStyleValue = value
            lb.BorderStyle = ToBorderStyle(value)
        End Set
    End Property

    ''' <summary>"center" centres the text; any other value puts it at the top left.</summary>
    Public Property TextAlign As String
        Get
            Return textAlignValue
        End Get
        Set(value As String)
            textAlignValue = value
            lb.TextAlign = If(UCase(value) = "CENTER", ContentAlignment.MiddleCenter, ContentAlignment.TopLeft)
        End Set
    End Property
End Class

Public Class TextProps
    Inherits ChildProps
    Private ReadOnly tb As TextBox
    Private borderStyleValue, scrollBarsValue As String

    Sub New(textBox As TextBox)
        MyBase.New(textBox)
        tb = textBox
    End Sub

    ''' <summary>Which keys typing may put in: "All" for every key (see TextBoxAllow).</summary>
    Public Property AllowInput As String
    Public Property MaximumLength As String
    Public Property PasswordChar As String
    Public Property [ReadOnly] As String
    Public Property SelectedText As String
    Public Property SelectionLength As String
    Public Property SelectionStart As String
    Public Property TextPosition As String

    Public Property BorderStyle As String
        Get
            Return borderStyleValue
        End Get
        Set(value As String)
            borderStyleValue = value
            tb.BorderStyle = ToBorderStyle(value)
        End Set
    End Property

    Public Property MultiLine As String
        Get
            Return If(tb.Multiline, "Yes", "No")
        End Get
        Set(value As String)
            tb.Multiline = DaOrNet(value)
        End Set
    End Property

    Public Property WordWrap As String
        Get
            Return If(tb.WordWrap, "Yes", "No")
        End Get
        Set(value As String)
            tb.WordWrap = DaOrNet(value)
        End Set
    End Property

    Public Property HideSelection As String
        Get
            Return If(tb.HideSelection, "Yes", "No")
        End Get
        Set(value As String)
            tb.HideSelection = DaOrNet(value)
        End Set
    End Property

    ''' <summary>"none", "horizontal", "vertical" or "both".</summary>
    Public Property ScrollBars As String
        Get
            Return scrollBarsValue
        End Get
        Set(value As String)
            scrollBarsValue = value
            tb.ScrollBars = [Enum].Parse(GetType(ScrollBars), value, True)
        End Set
    End Property
End Class

Public Class ComboProps
    Inherits ChildProps
    Private ReadOnly cb As ComboBox

    Sub New(comboBox As ComboBox)
        MyBase.New(comboBox)
        cb = comboBox
    End Sub

    Public Property DropDownStyle As String
    Public Property DropDownWidth As String
    Public Property DroppedDown As String
    Public Property MaxDropDownItems As String
    Public Property MaximumLength As String
    Public Property Sorted As String

    ''' <summary>The items, each in double quotes: """" is one blank item, """a""; ""b""" two.</summary>
    Public WriteOnly Property Items As String
        Set(value As String)
            cb.Items.Clear()
            Dim parts = value.Split(""""c)
            For i = 1 To parts.Length - 1 Step 2
                cb.Items.Add(parts(i))
            Next
        End Set
    End Property

    Public Property SelectedIndex As String
        Get
            Return cb.SelectedIndex
        End Get
        Set(value As String)
            cb.SelectedIndex = ToDouble(value)
        End Set
    End Property

    ''' <summary>The selected item's text, "" where none is selected.</summary>
    Public Property SelectedItem As String
        Get
            Return If(cb.SelectedItem, "")
        End Get
        Set(value As String)
            cb.SelectedItem = value
        End Set
    End Property

    Public Sub Itemsadd(item As String)
        cb.Items.Add(item)
    End Sub

    Public Sub Itemsremove(item As String)
        cb.Items.Remove(item)
    End Sub
End Class

Public Class FormProps
    Inherits ControlProps
    Private ReadOnly form As Form
    Private iconValue, startPositionValue, mainMenuStripValue As String

    Sub New(form As Form)
        MyBase.New(form)
        Me.form = form
    End Sub

    Public Property AllowRunCopies As String
    Public Property AssociateWithExtensions As String
    Public Property AutoRun As String
    Public Property AutoScrollMinSizeHeight As String
    Public Property AutoScrollMinSizeWidth As String
    Public Property AutoScrollPositionX As String
    Public Property AutoScrollPositionY As String
    Public Property BackgroundImage As String
    Public Property BackgroundImageLayout As String
    Public Property ControlBox As String
    Public Property Cursor As String
    ''' <summary>"Yes": the window cannot be closed.</summary>
    Public Property ForbidClose As String
    Public Property ForbidMaximize As String
    Public Property ForbidMinimize As String
    Public Property FormBorderStyle As String
    ''' <summary>"Yes": closing this window ends the program.</summary>
    Public Property MainForm As String
    Public Property Opacity As String
    Public Property Scroll As String
    Public Property ShowIcon As String
    Public Property ShowInTaskbar As String
    Public Property ShowInTray As String
    Public Property TopMost As String
    Public Property TransparentcyKey As String

    ''' <summary>The main menu ("Nothing": none).</summary>
    Public Property MainMenuStrip(byName As Boolean) As String
        Get
            Return mainMenuStripValue
        End Get
        Set(value As String)
            mainMenuStripValue = value
        End Set
    End Property

    ''' <summary>The path of the window's icon, relative to the program's folder; "Nothing" for none.</summary>
    Public Property Icon As String
        Get
            Return iconValue
        End Get
        Set(value As String)
            iconValue = value
            form.Icon = If(UCase(value) = "NOTHING", Nothing, New Icon(FullPath(value)))
        End Set
    End Property

    ''' <summary>"specified coordinates" places the window at X, Y; any other value lets the system place it.</summary>
    Public Property StartPosition As String
        Get
            Return startPositionValue
        End Get
        Set(value As String)
            startPositionValue = value
            form.StartPosition = If(UCase(value) = UCase("specified coordinates"), FormStartPosition.Manual, FormStartPosition.WindowsDefaultLocation)
        End Set
    End Property
End Class

''' <summary>
''' A useful object: "_Text" splits and reads texts, "_Files and paths" reads files and folders.
''' Indexes start at 1; paths are written with backslashes, relative to the program's folder.
''' </summary>
Public Class PoleznieProps
    Public Property Name As String

    Public Function Splitcount(text As String, separator As String) As Integer
        Return Strings.Split(text, separator).Length
    End Function

    Public Function Split(text As String, separator As String, index As Integer) As String
        Return Strings.Split(text, separator)(index - 1)
    End Function

    Public Function Charslength(text As String) As Integer
        Return Len(text)
    End Function

    Public Function Chars(text As String, index As Integer) As String
        Return Mid(text, index, 1)
    End Function

    ''' <summary>"Yes" where the file exists, else "No".</summary>
    Public Function Existfile(path As String) As String
        Return If(File.Exists(FullPath(path)), "Yes", "No")
    End Function

    ''' <summary>The whole file, read in the named encoding ("ascii", "UTF-8").</summary>
    Public Function Openfile(path As String, encoding As String) As String
        Return File.ReadAllText(FullPath(path), System.Text.Encoding.GetEncoding(encoding))
    End Function

    ''' <summary>The folder's entries, in name order, joined by "; ".</summary>
    Public Function Getpaths(folder As String) As String
        Dim entries = Directory.GetFileSystemEntries(FullPath(folder))
        Array.Sort(entries, StringComparer.Ordinal)
        Return String.Join("; ", entries)
    End Function

    Public Function Getfilename(path As String) As String
        Return IO.Path.GetFileName(FullPath(path))
    End Function
End Class
