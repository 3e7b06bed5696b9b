' Stands in for DevExpress.XtraSplashScreen.SplashScreenManager (DevExpress): shows and closes a wait form
' on the calling thread and passes it caption, description and commands.
Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits Component

        Private _form As Form
        Private ReadOnly _parent As Form
        Private ReadOnly _type As Type

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            _parent = parentForm
            _type = splashFormType
        End Sub

        Public Shared Property [Default] As SplashScreenManager
        Public Property ClosingDelay As Integer
        Public Property ClientTimeout As Integer

        Public ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed
            End Get
        End Property

        Public Shared Sub ShowForm(parentForm As Form, type As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            If [Default] IsNot Nothing AndAlso [Default].IsSplashFormVisible Then
                If throwExceptionIfAlreadyOpened Then Throw New InvalidOperationException("Splash Form has already been opened.")
                Return
            End If
            Call New SplashScreenManager(parentForm, type, useFadeIn, useFadeOut).ShowWaitForm()
        End Sub

        Public Shared Sub ShowForm(parentForm As Form, type As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            ShowForm(parentForm, type, useFadeIn, useFadeOut, False)
        End Sub

        Public Shared Sub ShowForm(type As Type)
            ShowForm(Nothing, type, False, False, False)
        End Sub

        Public Shared Sub CloseForm(throwExceptionIfAlreadyClosed As Boolean)
            If [Default] IsNot Nothing AndAlso [Default].IsSplashFormVisible Then
                [Default].CloseWaitForm()
            ElseIf throwExceptionIfAlreadyClosed Then
                Throw New InvalidOperationException("Splash Form is not opened.")
            End If
        End Sub

        Public Shared Sub CloseForm()
            CloseForm(True)
        End Sub

        Public Sub ShowWaitForm()
            If IsSplashFormVisible Then Return
            _form = If(TryCast(If(_type Is Nothing, Nothing, Activator.CreateInstance(_type)), Form), New DevExpress.XtraWaitForm.WaitForm())
            If _parent IsNot Nothing AndAlso Not _parent.IsDisposed Then _form.Owner = _parent
            [Default] = Me
            _form.Show()
            _form.Refresh()
        End Sub

        Public Sub CloseWaitForm()
            If Not IsSplashFormVisible Then Return
            _form.Close()
            _form.Dispose()
            _form = Nothing
            If [Default] Is Me Then [Default] = Nothing
        End Sub

        Public Sub SetWaitFormCaption(caption As String)
            Dim f = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If f IsNot Nothing Then f.SetCaption(caption) Else If _form IsNot Nothing Then _form.Text = caption
        End Sub

        Public Sub SetWaitFormDescription(description As String)
            Dim f = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If f IsNot Nothing Then f.SetDescription(description)
        End Sub

        Public Sub SendCommand(cmd As [Enum], arg As Object)
            Dim f = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If f IsNot Nothing Then f.ProcessCommand(cmd, arg)
        End Sub
    End Class
End Namespace
