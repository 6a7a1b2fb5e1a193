''' <summary>
''' Controls access to InsertForm, allowing it either after activation or during a thirty-day trial
''' whose state is kept in My.Settings. On load it shows a serial from SecurityManager next to the
''' stored algorithm text. It then does one of three things: opens InsertForm straight away if the
''' app is activated, records the trial start and expiry on first run, or compares today's date with
''' the stored start to decide whether the trial button stays enabled. When the trial is judged
''' over, it sets the expire setting and creates marker directories on drive C. btnTrial treats the
''' expire setting or any of those directories as expiry, and btnActivate accepts a numeric key only
''' if SecurityManager.CheckKey approves it.
''' </summary>
Public Class ActivationForm
    ''' <summary>
    ''' These three fields hold today's local date, read at Load and compared field by field with
    ''' the stored trial start.
    ''' </summary>
    Private day As Integer
    Private month As Integer
    Private year As Integer
    ''' <summary>
    ''' This holds DateTime.Now.AddDays(30) converted implicitly to a string, and CDate turns it
    ''' back into a date before it is stored.
    ''' </summary>
    Private expDay As String

    Private Sub ActivationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        day = My.Computer.Clock.LocalTime.Day
        month = My.Computer.Clock.LocalTime.Month
        year = My.Computer.Clock.LocalTime.Year
        Dim algorithm As String
        Dim key As Long
        Dim security As New SecurityManager
        key = security.GetSerial
        Maclbl.Text = key
        algorithm = My.Settings.algorithm
        Genlbl.Text = algorithm
        ' The label shows the algorithm text followed by the serial, so "A" and "123" give "A123".
        Label2.Text = Genlbl.Text + Maclbl.Text
        ' The activated flag is checked first, so it overrides all trial state.
        If My.Settings.active Then
            InsertForm.Show()
            Me.Close()
        ElseIf Not My.Settings.checked And Not My.Settings.expire Then
            expDay = DateTime.Now.AddDays(30)
            My.Settings.day = day
            My.Settings.month = month
            My.Settings.year = year
            My.Settings.expday = CDate(expDay)
            My.Settings.checked = True
            explbl.Text = My.Settings.expday
            btnTrial.Enabled = True
        ElseIf My.Settings.checked And Not My.Settings.expire Then
            ' For example, with a start of 20 March, 25 March passes this first test and 10 April
            ' passes the second (month 3+1, and 10 < 20). On 20 April both fail, so the trial
            ' expires. The third test covers a December start running on into January.
            If year = My.Settings.year And month = My.Settings.month And day >= My.Settings.day Then
                explbl.Text = My.Settings.expday
                btnTrial.Enabled = True
            ElseIf year = My.Settings.year And month = My.Settings.month + 1 And day < My.Settings.day Then
                explbl.Text = My.Settings.expday
                btnTrial.Enabled = True
            ElseIf year = My.Settings.year + 1 And month = 1 And day < My.Settings.day Then
                explbl.Text = My.Settings.expday
                btnTrial.Enabled = True
            Else
                ' The inner directories are created only when the outer one was missing.
                If Not System.IO.Directory.Exists("C:\Temporary\AppData\Local\SystemDll\DLL") Then
                    System.IO.Directory.CreateDirectory("C:\Temporary\AppData\Local\SystemDll\DLL")
                    If Not System.IO.Directory.Exists("C:\Default\CommonData\DataFiles\Info\XML") Then
                        System.IO.Directory.CreateDirectory("C:\Default\CommonData\DataFiles\Info\XML")
                        If Not System.IO.Directory.Exists("C:\FastQuizSCAN\New Bases\Empty Bases") Then
                            System.IO.Directory.CreateDirectory("C:\FastQuizSCAN\New Bases\Empty Bases")
                        End If
                    End If
                End If


                btnTrial.Enabled = False
                ' Once expire is set, later loads match no branch, so the labels and the button
                ' keep their designer state.
                My.Settings.expire = True
                explbl.Text = My.Settings.expday
                MsgBox("Your trial period is finished." & Environment.NewLine & "Please order an activation code.")
            End If
        End If

       
    End Sub

    Private Sub btnTrial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrial.Click
        ' The trial continues only when expire is false and none of the three directories exist.
        If Not My.Settings.expire And Not System.IO.Directory.Exists("C:\Temporary\AppData\Local\SystemDll\DLL") And Not System.IO.Directory.Exists("C:\Default\CommonData\DataFiles\Info\XML") And Not System.IO.Directory.Exists("C:\FastQuizSCAN\New Bases\Empty Bases") Then
            InsertForm.Show()
            Me.Close()
        Else
            If Not System.IO.Directory.Exists("C:\Temporary\AppData\Local\SystemDll\DLL") Then
                System.IO.Directory.CreateDirectory("C:\Temporary\AppData\Local\SystemDll\DLL")
                If Not System.IO.Directory.Exists("C:\Default\CommonData\DataFiles\Info\XML") Then
                    System.IO.Directory.CreateDirectory("C:\Default\CommonData\DataFiles\Info\XML")
                    If Not System.IO.Directory.Exists("C:\FastQuizSCAN\New Bases\Empty Bases") Then
                        System.IO.Directory.CreateDirectory("C:\FastQuizSCAN\New Bases\Empty Bases")
                    End If
                End If
            End If


            btnTrial.Enabled = False
            My.Settings.expire = True
            explbl.Text = My.Settings.expday
            MsgBox("Your trial period is finished." & Environment.NewLine & "Please order an activation code.")
        End If
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim key As Long
        ' Text that does not parse as a Long is rejected before SecurityManager is used.
        If Not Int64.TryParse(txtKey.Text, key) Then
            MsgBox("Invalid activation key")
        Else
            Dim security As New SecurityManager

            If security.CheckKey(key) Then
                MsgBox("Activation was successful")
                InsertForm.Show()
                ' Once active is set, the next Load goes straight to InsertForm.
                My.Settings.active = True
                Me.Close()

            Else
                MsgBox("Activation was unsuccessful")
            End If
        End If
    End Sub

    Private Sub btnOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrder.Click
        ' The order page opens in the system's default handler.
        Process.Start("http://shop.example/buy-now.html")
    End Sub
End Class
