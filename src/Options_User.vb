''' <summary>
''' Keeps the user's profile in public module fields and moves it between three places: an XML file
''' under UserProfile, these fields, and the checkbox and list controls of a Kids.Options form.
''' Load_Options reads the file into the fields. When the file is missing, it first creates it from
''' the field defaults through Save_Options. Fill_Options pushes the fields into the form, and
''' UpDate_Options pulls them back, after which Save_Options must be called to persist them.
''' Load_Options reads each setting by its position inside its category element, so the element
''' order in Save_Options is the file format. Write2Log appends timestamped lines to a shared log
''' file.
''' </summary>
Module Options_User
    Function Load_Options() As Boolean
        Write2Log("טעינת פרופיל אישי")
        ' The path is relative, so it resolves against the current working directory, the same
        ' place Save_Options writes to.
        Dim fileUpd As String = System.IO.Path.Combine("UserProfile", "Profile.Upi")
        Dim xml2 As New System.Xml.XmlDocument
        If System.IO.File.Exists(fileUpd) = False Then
            ' A missing profile is created from the current field values, which at startup are the
            ' all-True defaults. The second existence check catches a save that did not produce
            ' the file.
            Save_Options()
            If System.IO.File.Exists(fileUpd) = False Then
                Application.DoEvents()
                MsgBox("קובץ הגדרות לא נמצא !")
                Exit Function
            End If
        End If
        xml2.Load(fileUpd)
        ' Child 0 is the XML declaration that Save_Options writes first, so the root element is
        ' expected at index 1. A file without that declaration would put the root at index 0 and
        ' fail this check.
        If xml2.ChildNodes.Item(1).Name <> "User_Profile" Then
            MsgBox("קובץ לא מתאים")
            Exit Function
        End If
        ' Settings are read by position within each category, not by element name, so reordering
        ' elements in Save_Options shifts values into the wrong fields. Text such as "True" or
        ' "False" is converted to Boolean implicitly, and text that cannot convert throws.
        ' Category names that match no branch are ignored.
        For Each Current As System.Xml.XmlNode In xml2.ChildNodes.Item(1).ChildNodes
            If Current.Name = "General" Then
                Main_Animation = Current.ChildNodes.Item(0).InnerText
                Guide_Voice = Current.ChildNodes.Item(1).InnerText
                ExitCodeWork = Current.ChildNodes.Item(2).InnerText
                ExitCode = Current.ChildNodes.Item(3).InnerText
                LockSystem = Current.ChildNodes.Item(4).InnerText
            ElseIf Current.Name = "Games" Then
                View_Races = Current.ChildNodes.Item(0).InnerText
                View_Adventure = Current.ChildNodes.Item(1).InnerText
                View_Puzzles = Current.ChildNodes.Item(2).InnerText
                View_Thinking = Current.ChildNodes.Item(3).InnerText
                View_Sports = Current.ChildNodes.Item(4).InnerText
                View_Action = Current.ChildNodes.Item(5).InnerText
                View_Girls = Current.ChildNodes.Item(6).InnerText
            ElseIf Current.Name = "Stories" Then
                View_Fantasy = Current.ChildNodes.Item(0).InnerText
                View_Moral = Current.ChildNodes.Item(1).InnerText
                View_Bible = Current.ChildNodes.Item(2).InnerText
                View_Alef_Layla = Current.ChildNodes.Item(3).InnerText
                View_StoryAdventure = Current.ChildNodes.Item(4).InnerText
                View_English = Current.ChildNodes.Item(5).InnerText
                View_Babies = Current.ChildNodes.Item(6).InnerText
            ElseIf Current.Name = "Learning" Then
                View_AlefBet = Current.ChildNodes.Item(0).InnerText
                ' The file order here is Calc then SimpleCalc, matching Save_Options, while the
                ' form lists SimpleCalc at index 1 and Calc at index 2.
                View_Calc = Current.ChildNodes.Item(1).InnerText
                View_SimpleCalc = Current.ChildNodes.Item(2).InnerText
                View_ABC = Current.ChildNodes.Item(3).InnerText
                View_LearnEnglish = Current.ChildNodes.Item(4).InnerText
                View_LearnAnimalColor = Current.ChildNodes.Item(5).InnerText
            Else

            End If
        Next Current
    End Function
    ''' <summary>
    ''' Copies the module fields into the given form. List items are set to checked only for flags
    ''' that are True; an item whose flag is False keeps whatever check state it already had, so the
    ''' form matches the fields only when its items start unchecked.
    ''' </summary>
    Function Fill_Options(ByVal winOptions As Kids.Options) As Boolean
        winOptions.Animation.Checked = Main_Animation
        winOptions.Voice.Checked = Guide_Voice
        winOptions.ExitCodeW.Checked = ExitCodeWork
        winOptions.TPassWord.Text = ExitCode
        winOptions.LockSys.Checked = LockSystem

        winOptions.GamesList.ClearSelected()
        If View_Races = True Then winOptions.GamesList.SetItemCheckState(0, CheckState.Checked)
        If View_Adventure = True Then winOptions.GamesList.SetItemCheckState(1, CheckState.Checked)
        If View_Puzzles = True Then winOptions.GamesList.SetItemCheckState(2, CheckState.Checked)
        If View_Thinking = True Then winOptions.GamesList.SetItemCheckState(3, CheckState.Checked)
        If View_Sports = True Then winOptions.GamesList.SetItemCheckState(4, CheckState.Checked)
        If View_Action = True Then winOptions.GamesList.SetItemCheckState(5, CheckState.Checked)
        If View_Girls = True Then winOptions.GamesList.SetItemCheckState(6, CheckState.Checked)

        winOptions.StoriesList.ClearSelected()
        If View_Fantasy = True Then winOptions.StoriesList.SetItemCheckState(0, CheckState.Checked)
        If View_Moral = True Then winOptions.StoriesList.SetItemCheckState(1, CheckState.Checked)
        If View_Bible = True Then winOptions.StoriesList.SetItemCheckState(2, CheckState.Checked)
        If View_Alef_Layla = True Then winOptions.StoriesList.SetItemCheckState(3, CheckState.Checked)
        If View_StoryAdventure = True Then winOptions.StoriesList.SetItemCheckState(4, CheckState.Checked)
        If View_English = True Then winOptions.StoriesList.SetItemCheckState(5, CheckState.Checked)
        If View_Babies = True Then winOptions.StoriesList.SetItemCheckState(6, CheckState.Checked)

        winOptions.LearningList.ClearSelected()
        If View_AlefBet = True Then winOptions.LearningList.SetItemCheckState(0, CheckState.Checked)
        ' LearningList index 2 is Calc and index 1 is SimpleCalc. UpDate_Options uses the same
        ' mapping, so the two methods must change together.
        If View_Calc = True Then winOptions.LearningList.SetItemCheckState(2, CheckState.Checked)
        If View_SimpleCalc = True Then winOptions.LearningList.SetItemCheckState(1, CheckState.Checked)
        If View_ABC = True Then winOptions.LearningList.SetItemCheckState(3, CheckState.Checked)
        If View_LearnEnglish = True Then winOptions.LearningList.SetItemCheckState(4, CheckState.Checked)
        If View_LearnAnimalColor = True Then winOptions.LearningList.SetItemCheckState(5, CheckState.Checked)

    End Function
    ''' <summary>
    ''' Reads the form back into the module fields without writing the file; call Save_Options
    ''' afterwards to persist. Each GetItemCheckState result converts to Boolean by its enum value:
    ''' Unchecked (0) gives False, while Checked (1) and Indeterminate (2) both give True.
    ''' </summary>
    Function UpDate_Options(ByVal winOptions As Kids.Options) As Boolean
        Main_Animation = winOptions.Animation.Checked
        Guide_Voice = winOptions.Voice.Checked
        ExitCodeWork = winOptions.ExitCodeW.Checked
        ' When the exit code is turned off, the stored code is cleared, so a later Save_Options
        ' writes an empty ExitCode element.
        If ExitCodeWork = True Then
            ExitCode = Options.TPassWord.Text
        Else
            ExitCode = ""
        End If
        LockSystem = winOptions.LockSys.Checked

        View_Races = winOptions.GamesList.GetItemCheckState(0)
        View_Adventure = winOptions.GamesList.GetItemCheckState(1)
        View_Puzzles = winOptions.GamesList.GetItemCheckState(2)
        View_Thinking = winOptions.GamesList.GetItemCheckState(3)
        View_Sports = winOptions.GamesList.GetItemCheckState(4)
        View_Action = winOptions.GamesList.GetItemCheckState(5)
        View_Girls = winOptions.GamesList.GetItemCheckState(6)

        View_Fantasy = winOptions.StoriesList.GetItemCheckState(0)
        View_Moral = winOptions.StoriesList.GetItemCheckState(1)
        View_Bible = winOptions.StoriesList.GetItemCheckState(2)
        View_Alef_Layla = winOptions.StoriesList.GetItemCheckState(3)
        View_StoryAdventure = winOptions.StoriesList.GetItemCheckState(4)
        View_English = winOptions.StoriesList.GetItemCheckState(5)
        View_Babies = winOptions.StoriesList.GetItemCheckState(6)

        View_AlefBet = winOptions.LearningList.GetItemCheckState(0)
        View_SimpleCalc = winOptions.LearningList.GetItemCheckState(1)
        View_Calc = winOptions.LearningList.GetItemCheckState(2)
        View_ABC = winOptions.LearningList.GetItemCheckState(3)
        View_LearnEnglish = winOptions.LearningList.GetItemCheckState(4)
        View_LearnAnimalColor = winOptions.LearningList.GetItemCheckState(5)

    End Function
    Public Version As String = "1.00"
    Public WebSiteUrl As String = "www.portal.example/"
    ''' <summary>
    ''' Every flag defaults to True, so on a first run, where Load_Options creates the profile from
    ''' these values, all features start enabled.
    ''' </summary>
    Public Main_Animation As Boolean = True
    Public Guide_Voice As Boolean = True
    ''' <summary>
    ''' ExitCode holds the text the PassWord dialog compares its input against. It has no
    ''' initializer and starts as Nothing, while ExitCodeWork and LockSystem default to True.
    ''' </summary>
    Public ExitCode As String, ExitCodeWork As Boolean = True, LockSystem As Boolean = True
    Public View_Races As Boolean = True
    Public View_Adventure As Boolean = True
    Public View_Puzzles As Boolean = True
    Public View_Thinking As Boolean = True
    Public View_Sports As Boolean = True
    Public View_Action As Boolean = True
    Public View_Girls As Boolean = True
    Public View_Fantasy As Boolean = True
    Public View_Moral As Boolean = True
    Public View_Bible As Boolean = True
    Public View_Alef_Layla As Boolean = True
    Public View_StoryAdventure As Boolean = True
    Public View_English As Boolean = True
    Public View_Babies As Boolean = True
    Public View_AlefBet As Boolean = True
    Public View_Calc As Boolean = True
    Public View_SimpleCalc As Boolean = True
    Public View_ABC As Boolean = True
    Public View_LearnEnglish As Boolean = True
    Public View_LearnAnimalColor As Boolean = True

    ''' <summary>
    ''' Rebuilds the whole profile from the module fields and overwrites the file. The previous file
    ''' is first copied to Profile.Upi.old, replacing any earlier backup, so one prior version
    ''' survives.
    ''' </summary>
    Function Save_Options() As Boolean
        Write2Log("שמירת פרופיל אישי")
        Dim xml2 As New System.Xml.XmlDocument
        Dim sub0, sub1 As System.Xml.XmlElement
        Dim subNode1 As System.Xml.XmlElement
        Dim fileUpd As String = System.IO.Path.Combine("UserProfile", "Profile.Upi")
        If System.IO.File.Exists(fileUpd) Then
            System.IO.File.Copy(fileUpd, fileUpd & ".old", True)
        End If
        xml2.RemoveAll()
        ' The declaration must come before the root element so that Load_Options finds
        ' User_Profile at child index 1.
        xml2.AppendChild(xml2.CreateXmlDeclaration("1.0", "UTF-8", String.Empty))
        sub0 = xml2.CreateElement("User_Profile")
        sub1 = xml2.CreateElement("General") : sub0.AppendChild(sub1)
        ' Assigning a Boolean to InnerText stores "True" or "False", which Load_Options converts
        ' back to Boolean.
        subNode1 = xml2.CreateElement("Main_Animation") : sub1.AppendChild(subNode1) : subNode1.InnerText = Main_Animation
        subNode1 = xml2.CreateElement("Guide_Voice") : sub1.AppendChild(subNode1) : subNode1.InnerText = Guide_Voice
        subNode1 = xml2.CreateElement("ExitCodeWork") : sub1.AppendChild(subNode1) : subNode1.InnerText = ExitCodeWork
        subNode1 = xml2.CreateElement("ExitCode") : sub1.AppendChild(subNode1) : subNode1.InnerText = ExitCode
        subNode1 = xml2.CreateElement("LockSystem") : sub1.AppendChild(subNode1) : subNode1.InnerText = LockSystem

        sub1 = xml2.CreateElement("Games") : sub0.AppendChild(sub1)
        subNode1 = xml2.CreateElement("View_Races") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Races
        subNode1 = xml2.CreateElement("View_Adventure") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Adventure
        subNode1 = xml2.CreateElement("View_Puzzles") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Puzzles
        subNode1 = xml2.CreateElement("View_Thinking") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Thinking
        subNode1 = xml2.CreateElement("View_Sports") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Sports
        subNode1 = xml2.CreateElement("View_Action") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Action
        subNode1 = xml2.CreateElement("View_Girls") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Girls

        sub1 = xml2.CreateElement("Stories") : sub0.AppendChild(sub1)
        subNode1 = xml2.CreateElement("View_Fantasy") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Fantasy
        subNode1 = xml2.CreateElement("View_Moral") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Moral
        subNode1 = xml2.CreateElement("View_Bible") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Bible
        subNode1 = xml2.CreateElement("View_Alef_Layla") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Alef_Layla
        subNode1 = xml2.CreateElement("View_StoryAdventure") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_StoryAdventure
        subNode1 = xml2.CreateElement("View_English") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_English
        subNode1 = xml2.CreateElement("View_Babies") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Babies

        sub1 = xml2.CreateElement("Learning") : sub0.AppendChild(sub1)
        subNode1 = xml2.CreateElement("View_AlefBet") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_AlefBet
        subNode1 = xml2.CreateElement("View_Calc") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_Calc
        subNode1 = xml2.CreateElement("View_SimpleCalc") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_SimpleCalc
        subNode1 = xml2.CreateElement("View_ABC") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_ABC
        subNode1 = xml2.CreateElement("View_LearnEnglish") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_LearnEnglish
        subNode1 = xml2.CreateElement("View_LearnAnimalColor") : sub1.AppendChild(subNode1) : subNode1.InnerText = View_LearnAnimalColor

        xml2.AppendChild(sub0)
        If System.IO.File.Exists("UserProfile") = False Then System.IO.Directory.CreateDirectory("UserProfile")
        ' The writer is closed explicitly so the document is flushed and the file handle is
        ' released before the next load or save.
        Dim oTextWriter As New System.Xml.XmlTextWriter(fileUpd, System.Text.Encoding.UTF8)
        xml2.WriteTo(oTextWriter)
        oTextWriter.Close()
    End Function

    ''' <summary>
    ''' Shared writer, opened once by Write2Log in append mode and then kept open for the rest of
    ''' the process.
    ''' </summary>
    Public objWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Appends one line of the form "time = message" to Log.Txt in the working directory and
    ''' flushes it at once, so each entry reaches the file as soon as it is written. Any failure is
    ''' reported in a message box instead of being thrown to the caller.
    ''' </summary>
    Function Write2Log(ByVal Str As String) As Boolean
        Try
            Dim fileName As String = "Log.Txt"
            If (Not (System.IO.File.Exists(fileName))) Then
                System.IO.File.CreateText(fileName).Close()
            End If
            ' Opened on the first call; later calls reuse the same writer.
            If objWriter Is Nothing Then
                objWriter = New System.IO.StreamWriter(fileName, True)
            End If
            ' The lock is taken on the writer itself, serializing WriteLine and Flush between
            ' threads.
            SyncLock objWriter
                objWriter.WriteLine(Now.ToLongTimeString & " = " & Str)
                objWriter.Flush()
            End SyncLock
        Catch ex As Exception
            MsgBox("Write2Log : " & ex.Message)
        End Try
    End Function

End Module
