Imports System.ComponentModel

Partial Public Class Form15
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Counts failed submissions, and the form closes on the third.
    ''' </summary>
    Dim attemptCount As Integer = 0
    ''' <summary>
    ''' Set to 1 only on a matching password, and the Closing handler reads it.
    ''' </summary>
    Dim passwordAccepted As Object = 0

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.UserInfoAdapter.Fill(Me.GarvetecDatas.GetBuyerTable())

    End Sub

    Private Sub SubmitButton_Click(sender As Object, e As EventArgs) Handles SubmitButton.Click
        Dim buyerTable = Me.GarvetecDatas.GetBuyerTable()
        ' Only the first buyer row is checked, and an empty table or a null value counts as a
        ' failure.
        If buyerTable.Rows.Count > 0 AndAlso Not IsDBNull(buyerTable.Rows(0)(StringTable.GetString(1992037599))) AndAlso buyerTable.Rows(0)(StringTable.GetString(1992037599)) = Me.PasswordTextBox.Text Then
            passwordAccepted = 1 : Me.Close()
        Else
            ' The sound file path is built from Form1's CurrantDIR.
            My.Computer.Audio.Play(My.Forms.Form1.CurrantDIR & StringTable.GetString(1992042490), AudioPlayMode.Background)
            MessageBox.Show(StringTable.GetString(1992037612))
            attemptCount += 1
            If attemptCount = 3 Then Me.Close()
        End If
    End Sub

    Private Sub Form15_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        ' Any close without an accepted password hides Form1's tabs and menu, including a close
        ' from the window's own button or after three failures.
        If passwordAccepted = 0 Then
            My.Forms.Form1.MainTabs.Visible = False
            My.Forms.Form1.MainMenu.Visible = False
        End If
    End Sub
End Class
