Module Helpers
    ''' <summary>My.Settings of the program, back at their defaults as on a first start.</summary>
    Function FreshSettings() As MySettings
        MySettings.Default.Reload()
        Return MySettings.Default
    End Function

    ''' <summary>Runs a new arSlips, as the main window does, and returns its pages.</summary>
    Function RunSlips() As SectionDocument
        Dim report As New arSlips
        report.Run()
        Return report.Document
    End Function

    Function Named(ByVal page As Page, ByVal name As String) As List(Of ARControl)
        Return page.Items.Where(Function(item) item.Name = name).ToList()
    End Function

    ''' <summary>Hands the next open form of type T to answer, from the message loop of its ShowDialog.</summary>
    Sub AnswerNextDialog(Of T As Windows.Forms.Form)(ByVal answer As Action(Of T))
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As T = Windows.Forms.Application.OpenForms.OfType(Of T)().FirstOrDefault()
                If dialog Is Nothing Then Return
                timer.Dispose()
                answer(dialog)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>A white PNG of the given size in the temp folder.</summary>
    Function MakeImage(ByVal width As Integer, ByVal height As Integer) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "slip-logo-" & width & "x" & height & ".png")
        Using bitmap As New Bitmap(width, height)
            bitmap.Save(path, Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function
End Module
