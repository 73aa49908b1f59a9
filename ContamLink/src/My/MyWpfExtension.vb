Namespace My
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Module MyWpfExtension
        ''' <summary>
        ''' Each provider hands out one instance per thread, created on first use.
        ''' </summary>
        Private s_Computer As New ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.Devices.Computer)
        Private s_User As New ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.ApplicationServices.User)
        Private s_Windows As New ThreadSafeObjectProvider(Of MyWindows)
        Private s_Log As New ThreadSafeObjectProvider(Of Global.Microsoft.VisualBasic.Logging.Log)

        ''' <summary>
        ''' Throws InvalidCastException if the running application is not a ContamLink.Application.
        ''' </summary>
        Friend ReadOnly Property Application() As Global.ContamLink.Application
            Get
                ' Application.Current is Nothing when no WPF application object exists, and CType
                ' then yields Nothing rather than throwing.
                Return CType(Global.System.Windows.Application.Current, Global.ContamLink.Application)
            End Get
        End Property

        Friend ReadOnly Property Computer() As Global.Microsoft.VisualBasic.Devices.Computer
            Get
                ' Each thread gets its own Computer object from the provider, so threads never
                ' share one instance through this property.
                Return s_Computer.GetInstance()
            End Get
        End Property

        Friend ReadOnly Property User() As Global.Microsoft.VisualBasic.ApplicationServices.User
            Get
                Return s_User.GetInstance()
            End Get
        End Property

        Friend ReadOnly Property Log() As Global.Microsoft.VisualBasic.Logging.Log
            Get
                Return s_Log.GetInstance()
            End Get
        End Property

        Friend ReadOnly Property Windows() As MyWindows
            <Global.System.Diagnostics.DebuggerHidden()> _
            Get
                ' Returns this thread's MyWindows, so window instances reached through My.Windows
                ' on one thread are kept apart from those on another.
                Return s_Windows.GetInstance()
            End Get
        End Property

        ''' <summary>
        ''' The attribute names the create and dispose methods used for each Window-derived type
        ''' reached through My.Windows.
        ''' </summary>
        <Global.Microsoft.VisualBasic.MyGroupCollection("System.Windows.Window", "Create__Instance__", "Dispose__Instance__", "My.MyWpfExtenstionModule.Windows"), _
         Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
        Friend NotInheritable Class MyWindows

            ''' <summary>
            ''' ThreadStatic gives each thread its own set of window types whose constructors are
            ''' currently running.
            ''' </summary>
            <Global.System.ThreadStatic()> _
            Private Shared s_WindowBeingCreated As Global.System.Collections.Hashtable

            <Global.System.Diagnostics.DebuggerHidden()> _
            Private Shared Function Create__Instance__(Of T As {New, Global.System.Windows.Window})(ByVal Instance As T) As T
                ' Only a Nothing instance leads to construction; an existing window is handed back
                ' unchanged at the end, so a caller that stores the result creates each window
                ' once and reuses it.
                If Instance Is Nothing Then
                    If s_WindowBeingCreated IsNot Nothing Then
                        ' A key already present means T's constructor is running on this thread
                        ' and has asked for its own window again. Building another T would recurse
                        ' without end, so this throws instead: Window1's constructor reading the
                        ' Window1 accessor hits this check.
                        If s_WindowBeingCreated.ContainsKey(GetType(T)) Then
                            Throw New Global.System.InvalidOperationException("The window cannot be accessed via My.Windows from the Window constructor.")
                        End If
                    Else
                        ' The table is built lazily here because a ThreadStatic field's
                        ' initializer would run on only one thread, leaving it Nothing on the
                        ' others.
                        s_WindowBeingCreated = New Global.System.Collections.Hashtable()
                    End If
                    ' Hashtable.Add throws on a duplicate key, but the check above has already
                    ' ruled out T being present on this thread.
                    s_WindowBeingCreated.Add(GetType(T), Nothing)
                    ' Finally removes the type even if the constructor throws, so a later access
                    ' can try again.
                    Try
                        ' The New constraint on T is what permits this parameterless construction.
                        Return New T()
                    Finally
                        s_WindowBeingCreated.Remove(GetType(T))
                    End Try
                End If
                Return Instance
            End Function

            <Global.System.Diagnostics.DebuggerHidden()> _
            Private Sub Dispose__Instance__(Of T As Global.System.Windows.Window)(ByRef instance As T)
                ' Only the caller's reference is cleared through ByRef, and the window is not
                ' closed here. The next access finds Nothing and builds a fresh window.
                instance = Nothing
            End Sub

            <Global.System.Diagnostics.DebuggerHidden(), _
             Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Public Sub New()
                MyBase.New()
            End Sub

            <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Public Overrides Function Equals(ByVal o As Object) As Boolean
                ' Equals, GetHashCode and ToString only defer to the base, and EditorBrowsable
                ' Never keeps them out of the editor's member lists.
                Return MyBase.Equals(o)
            End Function

            <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Public Overrides Function GetHashCode() As Integer
                Return MyBase.GetHashCode()
            End Function

            <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Friend Shadows Function [GetType]() As Global.System.Type
                ' Shadows hides Object.GetType for Friend callers and returns MyWindows directly.
                ' Because the class is NotInheritable, this matches the runtime type.
                Return GetType(MyWindows)
            End Function

            <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
            Public Overrides Function ToString() As String
                Return MyBase.ToString()
            End Function
        End Class
    End Module
End Namespace
