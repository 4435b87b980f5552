Namespace Global.Graph_King.Desktop.Properties

    ''' <summary>
    ''' The current user's desktop as the shadow dialog reaches it: its selected logo is the shadow
    ''' of the current line graph, CurDetails.lineShadow.
    ''' </summary>
    Module CurrentDesktop

        Function Currentuser_As_Desktop() As UserDesktop
            Return New UserDesktop
        End Function

        ''' <summary>
        ''' Shows the shadow on the graph: the main window draws the graph again.
        ''' </summary>
        Sub GetShadowType()
            App.grapherui.AllWindows(0).RedrawGraph()
        End Sub

    End Module

    Class UserDesktop
        ReadOnly Property selectedLogo() As GraphShadow
            Get
                Return New GraphShadow
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Reads and writes the line shadow of the current graph.
    ''' </summary>
    Class GraphShadow
        Property shadXOff() As Integer
            Get
                Return CurDetails.lineShadow.offSet.Width
            End Get
            Set(ByVal value As Integer)
                CurDetails.lineShadow.offSet.Width = value
            End Set
        End Property

        Property shadYOff() As Integer
            Get
                Return CurDetails.lineShadow.offSet.Height
            End Get
            Set(ByVal value As Integer)
                CurDetails.lineShadow.offSet.Height = value
            End Set
        End Property

        Property shadFocus() As Single
            Get
                Return CurDetails.lineShadow.focus
            End Get
            Set(ByVal value As Single)
                CurDetails.lineShadow.focus = value
            End Set
        End Property

        Property shadBlackness() As Short
            Get
                Return CurDetails.lineShadow.blackness
            End Get
            Set(ByVal value As Short)
                CurDetails.lineShadow.blackness = value
            End Set
        End Property

        Property showShadows() As Boolean
            Get
                Return CurDetails.lineShadow.showShadow
            End Get
            Set(ByVal value As Boolean)
                CurDetails.lineShadow.showShadow = value
            End Set
        End Property
    End Class

End Namespace
