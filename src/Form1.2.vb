Partial Public Class Form1
    Inherits Form

    Private LicenseTicket As Object = StringTable.GetString(1992080713)
    Private PageIndex As Object = 0
    Private RetryCount As Object = 0
    Public NavimationSize As Object = 0
    Public Store As Object = 0
    Public YahooUserId As Object = String.Empty

    ''' <summary>
    ''' Read once at construction, so later changes to the working directory are not reflected here.
    ''' </summary>
    Public CurrantDIR As String = IO.Directory.GetCurrentDirectory()
    ''' <summary>
    ''' Seven slots, indices 0 to 6, because VB gives the upper bound.
    ''' </summary>
    Private StepValues As Integer() = New Integer(6) {}
    Private _selectedValue As Object = String.Empty
    Private ResultCount As Object = 0
    Public AuDatas As Object = String.Empty
    Public HtmlPicDIR As Object = String.Empty
    Public BackUpDIR As Object = String.Empty
    Public SallPicDIR As Object = String.Empty
    Private UserName As Object = String.Empty
    Private Password As Object = String.Empty
    Private ProxyAddress As Object = String.Empty
    Private ProxyPort As Object = String.Empty
    Private LogText As Object = String.Empty
    Private StatusMessage As Object = String.Empty
    Private ItemTitle As Object = String.Empty
    Private ItemUrl As Object = String.Empty
    Private MaxItems As Object = 0
    Public itaNavi As Object = String.Empty
    Private Timeout As Object = 0
    Private DelaySeconds As Object = 0
    Private SelectedIndex As Object = -1
    Private _pageSource As Object = String.Empty
    Private ErrorCount As Object = 0
    Private Category As Object = String.Empty
    Private PageLimit As Object = 0
    Private Progress As Object = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose; on the finalizer path
            ' (disposing False) other managed objects must not be touched.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Finally guarantees the base form releases its own handle and resources even when
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
