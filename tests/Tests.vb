' Runs each test against the real Configuration.Main and prints "N passed, N failed" last.
Module Tests

    ' Creates the program's start, My.MyApplication, and asks it for its main form as Run does.
    Function StartMainForm() As Form
        ' The generated application-framework class is looked up by name because it is not
        ' reachable as a type from here; if the name does not resolve, appType is Nothing and the
        ' next lines throw, failing the test.
        Dim appType As Type = GetType(Global.Configuration.Main).Assembly.GetType("Configuration.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' OnCreateMainForm is the step Run uses to set MainForm; calling it directly builds the
        ' form without starting a message loop.
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(appType.GetProperty("MainForm", flags).GetValue(app, Nothing), Form)
    End Function

    Sub StartCreatesMainAsMainForm()
        Dim form As Form = StartMainForm()
        ' The If keeps the message from throwing when no main form was set.
        Check(TypeOf form Is Global.Configuration.Main, "main form is " & If(form Is Nothing, "Nothing", form.GetType().FullName))
    End Sub

    Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ' Reads one of Main's controls (a WithEvents property) or state fields by name.
    Function Member(form As Form, name As String) As Object
        ' WithEvents controls are exposed as properties, so properties are tried first and plain
        ' fields such as iCurrentTab second; an unknown name makes GetField return Nothing and
        ' GetValue then throws, failing the caller.
        Dim prop As PropertyInfo = form.GetType().GetProperty(name, Members)
        If prop IsNot Nothing Then Return prop.GetValue(form, Nothing)
        Return form.GetType().GetField(name, Members).GetValue(form)
    End Function

    Function Pages(form As Form) As TabControl
        Return CType(Member(form, "TabControl1"), TabControl)
    End Function

    Sub Click(form As Form, button As String)
        CType(Member(form, button), Button).PerformClick()
    End Sub

    Sub MainPagesHoldTheirControls()
        Using form As Form = StartMainForm()
            ' TabPage1 to TabPage26 must sit at indices 0 to 25 in that order.
            For i As Integer = 1 To 26
                Check(Pages(form).TabPages(i - 1) Is Member(form, "TabPage" & i), "page " & i & " out of order")
            Next
            ' The 14 named pages follow from index 26, so TabCount must end at 40.
            PagesInOrder(form, Pages(form), 26, "tpProject tpPortal tpSharePoint tpDevPortal tpDatabase tabCloud tabRTR tabP2P tabCustomActions tabDiffMerge tbPollingSourceProbe TabPageServices TabPageBUSettings TabPageTimeZone")
            Dim webCustomer As TabControl = CType(Member(form, "tabSectionWebCustomer"), TabControl)
            Check(webCustomer.Parent Is Member(form, "TabPage18"), "tabSectionWebCustomer is not on TabPage18")
            PagesInOrder(form, webCustomer, 0, "tabPagePayment tabPageLocalisation tabPageSales tabPageCommunication")
            Dim placed As Integer
            For Each prop As PropertyInfo In form.GetType().GetProperties(Members)
                ' Only properties Main itself declares are read; If skips inherited Form
                ' properties without evaluating them.
                Dim control As Control = TryCast(If(prop.DeclaringType Is form.GetType(), prop.GetValue(form, Nothing), Nothing), Control)
                If control Is Nothing Then Continue For
                Check(control.FindForm() Is form, prop.Name & " is not in the window")
                placed += 1
            Next
            ' The count is a floor, so adding controls keeps this passing.
            Check(placed >= 412, placed & " controls placed")
        End Using
    End Sub

    ' Checks that tabs holds the named pages from index first on, in order, each with controls on it.
    Sub PagesInOrder(form As Form, tabs As TabControl, first As Integer, names As String)
        For Each name As String In names.Split(" "c)
            Dim page As TabPage = CType(Member(form, name), TabPage)
            ' A name past the last page makes TabPages(first) throw, which also counts as a
            ' failure.
            Check(tabs.TabPages(first) Is page AndAlso page.Controls.Count > 0, name & " is not page " & first & " with controls")
            first += 1
        Next
        ' After the loop, first is one past the last checked index; for webCustomer that is 0 + 4
        ' = 4, so extra pages fail here.
        Check(tabs.TabCount = first, tabs.TabCount & " pages")
    End Sub

    Sub NextThenBackMovesPageAndIndexes()
        Using form As Form = StartMainForm()
            ' Showing the form makes the buttons selectable, which PerformClick needs before it
            ' raises Click.
            form.Show()
            Click(form, "bNext")
            Check(Pages(form).SelectedIndex = 1 AndAlso Member(form, "iCurrentTab") = 1 AndAlso Member(form, "iPreviousTab") = 0, "Next did not reach page 2")
            Click(form, "bBack")
            Check(Pages(form).SelectedIndex = 0 AndAlso Member(form, "iCurrentTab") = 0 AndAlso Member(form, "iPreviousTab") = 1, "Back did not return to page 1")
        End Using
    End Sub

    Sub BackOnFirstAndNextOnLastStayPut()
        Using form As Form = StartMainForm()
            form.Show()
            Click(form, "bBack")
            Check(Pages(form).SelectedIndex = 0 AndAlso Member(form, "iCurrentTab") = 0, "Back left the first page")
            Dim last As Integer = Pages(form).TabCount - 1
            ' This makes one more click than the last + 1 pages require, so the final click
            ' presses Next on the last page.
            For i As Integer = 1 To last + 1
                Click(form, "bNext")
            Next
            Check(Pages(form).SelectedIndex = last AndAlso Member(form, "iCurrentTab") = last, "Next left the last page")
        End Using
    End Sub

    Sub CancelClosesTheWindow()
        ' No Using here, because Cancel itself is expected to dispose the form.
        Dim form As Form = StartMainForm()
        form.Show()
        Click(form, "bCancel")
        Check(Member(form, "bCancelled") AndAlso form.IsDisposed, "Cancel did not close the window")
    End Sub

    Sub Check(condition As Boolean, message As String)
        If Not condition Then Throw New Exception(message)
    End Sub

    ''' <summary>
    ''' Windows Forms controls need a single-threaded apartment.
    ''' </summary>
    <STAThread()>
    Function Main() As Integer
        Dim tests As New List(Of Action) From {
            AddressOf StartCreatesMainAsMainForm,
            AddressOf MainPagesHoldTheirControls,
            AddressOf NextThenBackMovesPageAndIndexes,
            AddressOf BackOnFirstAndNextOnLastStayPut,
            AddressOf CancelClosesTheWindow
        }
        Dim passed As Integer, failed As Integer
        For Each test As Action In tests
            Try
                ' Any exception marks the test failed and the loop goes on with the next test.
                test()
                passed += 1
            Catch ex As Exception
                failed += 1
                ' Exceptions raised through reflection arrive wrapped, so the inner message is
                ' shown when there is one.
                Console.WriteLine("FAIL " & test.Method.Name & ": " & If(ex.InnerException, ex).Message)
            End Try
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        ' The exit code is 0 only when every test passed.
        Return If(failed = 0, 0, 1)
    End Function
End Module
