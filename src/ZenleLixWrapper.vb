' Wraps many capacity and demand parameter interfaces so that each interface call is handed,
' unchanged, to an inner object named ObjInner. Each class is built from a channel name that its
' constructor passes straight to the cWrapper base. No class keeps fields of its own, so every
' read or write of a parameter goes to ObjInner and back within one call. Getters pass their ByRef
' Value through, so the value ObjInner writes lands in the caller's variable. Every method returns
' ObjInner's Integer result without looking at it.
Option Explicit On
Imports System
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Channels
Imports System.Runtime.Remoting.Channels.Ipc

''' <summary>
''' The interface members are implemented as Private, so they can be reached only through a
''' reference typed as cBDRS_AA_L_07_CBox2Stress, not through a variable of this class type. Being
''' Friend, the class is visible only inside its own assembly.
''' </summary>
Friend Class wBDRS_AA_L_07_CBox2Stress
    Inherits cWrapper(Of cBDRS_AA_L_07_CBox2Stress)
    Implements cBDRS_AA_L_07_CBox2Stress

    ''' <summary>
    ''' Value is ByRef here and again in the inner call, so whatever ObjInner writes becomes the
    ''' caller's value. For example, if ObjInner stores 2.5 and returns 0, the caller sees Value =
    ''' 2.5 and a result of 0. If ObjInner assigns nothing, the caller's variable keeps the number
    ''' it held before the call.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2Stress.GetCapacityParam


        ' The result is assigned to the function name. If ObjInner throws, this assignment never
        ' runs, and with no Try block here the exception reaches the caller instead of a default
        ' 0.
        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Value is ByVal, so a set never changes the caller's variable. Numbers such as -1.5, zero or
    ''' NaN reach ObjInner exactly as given, because the wrapper does no range check or arithmetic.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2Stress.SetCapacityParam


        ' RequestName and Item are forwarded without checks. A Nothing name, an empty name or a
        ' negative Item is handled only by ObjInner, and whatever Integer code or exception it
        ' produces is what the caller gets.
        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    ''' <summary>
    ''' Because this constructor takes a parameter, VB generates no parameterless one, so every
    ''' instance must be given a channel name.
    ''' </summary>
    Public Sub New(ByVal channelName As String)

        ' MyBase.New must be the first statement of a VB constructor, so nothing here can inspect
        ' or change channelName before the base receives it.
        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class has the same shape as the wrapper above, bound to cBDRS_AA_L_07_CBoxFlex. A class
''' must supply every member of an interface it implements, so a member added to that interface will
''' not compile here until a matching forward is written.
''' </summary>
Friend Class wBDRS_AA_L_07_CBoxFlex
    Inherits cWrapper(Of cBDRS_AA_L_07_CBoxFlex)
    Implements cBDRS_AA_L_07_CBoxFlex

    ''' <summary>
    ''' If ObjInner is Nothing when this runs, the member access raises a NullReferenceException,
    ''' which propagates to the caller.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxFlex.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Each set is a single inner call with no batching. Two sets on the same RequestName and Item
    ''' from one thread reach ObjInner in the order they were made.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxFlex.SetCapacityParam


        ' The Integer from ObjInner is passed back as is. The wrapper gives no meaning to zero or
        ' non-zero, so callers read the code by ObjInner's rules.
        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    ''' <summary>
    ''' Nothing is added after the base call, so this class differs from the other wrappers only in
    ''' its type argument and interface.
    ''' </summary>
    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' The class holds no fields, so between two calls the only state that carries over is whatever
''' ObjInner keeps.
''' </summary>
Friend Class wBDRS_AA_L_07_CBoxPrin
    Inherits cWrapper(Of cBDRS_AA_L_07_CBoxPrin)
    Implements cBDRS_AA_L_07_CBoxPrin

    ''' <summary>
    ''' Item is passed as the same Integer the caller gave, with no offset. An index of 0 or 1
    ''' therefore means whatever ObjInner counts from.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxPrin.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' A caller passing an Integer or Single as Value has it widened to Double before the call, so
    ''' 3 arrives at ObjInner as 3.0.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxPrin.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    ''' <summary>
    ''' Each instance receives its own channel name through cWrapper. Two instances made with the
    ''' same name are still separate objects at this level.
    ''' </summary>
    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class adds String forms of the capacity get and set beside the Double ones. A caller picks
''' the method by the type of value, and both pairs go to the same ObjInner.
''' </summary>
Friend Class wBDRS_AA_L_07_CBoxShear
    Inherits cWrapper(Of cBDRS_AA_L_07_CBoxShear)
    Implements cBDRS_AA_L_07_CBoxShear

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxShear.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The String Value is ByRef, so the caller's variable ends up holding whatever string
    ''' reference ObjInner left in it, including Nothing or an empty string.
    ''' </summary>
    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_AA_L_07_CBoxShear.GetCapacityParamString


        ' If the caller passes a writable property rather than a variable as Value, VB copies the
        ' returned string back into that property after the call completes.
        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxShear.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' A Nothing or empty Value is forwarded unchanged. The wrapper does not trim, convert or check
    ''' the text.
    ''' </summary>
    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_AA_L_07_CBoxShear.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    ''' <summary>
    ''' Having the String members does not change the constructor, which treats the channel name
    ''' exactly as the Double-only wrappers do.
    ''' </summary>
    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_AA_L_07_CBoxStress with the plain Double pair and has no String or demand
''' members.
''' </summary>
Friend Class wBDRS_AA_L_07_CBoxStress
    Inherits cWrapper(Of cBDRS_AA_L_07_CBoxStress)
    Implements cBDRS_AA_L_07_CBoxStress

    ''' <summary>
    ''' Each get goes to ObjInner afresh and nothing is cached, so the wrapper never returns a value
    ''' left over from an earlier call.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxStress.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The wrapper keeps no copy of Value, so a rejected set leaves nothing behind here. The
    ''' returned Integer, or an exception, is the caller's only report.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxStress.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    ''' <summary>
    ''' Having only this constructor, the class cannot satisfy a generic New() constraint or be
    ''' created by code that expects a parameterless New.
    ''' </summary>
    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' Follows the same forwarding pattern for cBDRS_AA_L_07_CBox2Flex, with only the Double-valued
''' capacity get and set.
''' </summary>
Friend Class wBDRS_AA_L_07_CBox2Flex
    Inherits cWrapper(Of cBDRS_AA_L_07_CBox2Flex)
    Implements cBDRS_AA_L_07_CBox2Flex

    ''' <summary>
    ''' Nothing is shared between the wrappers' method bodies, so any change to how one wrapper
    ''' forwards has to be repeated by hand in each class with the same members.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2Flex.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' This set follows the same ByVal rule as the others, so the caller's Double stays unchanged
    ''' whatever ObjInner does with it.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2Flex.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class differs from the wrapper above only in the interface named in each Implements clause,
''' cBDRS_AA_L_07_CBox2FlexRt.
''' </summary>
Friend Class wBDRS_AA_L_07_CBox2FlexRt
    Inherits cWrapper(Of cBDRS_AA_L_07_CBox2FlexRt)
    Implements cBDRS_AA_L_07_CBox2FlexRt

    ''' <summary>
    ''' The Implements clause binds this method to cBDRS_AA_L_07_CBox2FlexRt.GetCapacityParam, not
    ''' to the same-named member of cBDRS_AA_L_07_CBox2Flex. A reference of one interface type
    ''' therefore cannot hold the other wrapper.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2FlexRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2FlexRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' VB links each method to cBDRS_AA_L_07_CBox2MinBarRt through its Implements clause, not through
''' its name. Renaming a method here would keep the link, while editing the clause would break it.
''' </summary>
Friend Class wBDRS_AA_L_07_CBox2MinBarRt
    Inherits cWrapper(Of cBDRS_AA_L_07_CBox2MinBarRt)
    Implements cBDRS_AA_L_07_CBox2MinBarRt

    ''' <summary>
    ''' With Value ByRef, a caller who passes a literal or an expression such as x + 1 gets no
    ''' result back, because VB passes a temporary copy in that case.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2MinBarRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Any Double the caller supplies is sent, including PositiveInfinity. Range limits, if any,
    ''' sit in ObjInner.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2MinBarRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' Offers both Double and String capacity access, like wBDRS_AA_L_07_CBoxShear.
''' </summary>
Friend Class wBDRS_AA_L_07_CBox2Shear
    Inherits cWrapper(Of cBDRS_AA_L_07_CBox2Shear)
    Implements cBDRS_AA_L_07_CBox2Shear

    ''' <summary>
    ''' The Double get and the String get below can be asked for the same RequestName and Item. The
    ''' wrapper routes each to its own inner method and never converts between them.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2Shear.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' This get pairs with SetCapacityParamString below. Because the wrapper stores nothing, a
    ''' string written with the set comes back here only if ObjInner keeps it.
    ''' </summary>
    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_AA_L_07_CBox2Shear.GetCapacityParamString


        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2Shear.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' .NET strings are immutable, and this Value is ByVal, so ObjInner cannot alter the caller's
    ''' variable or its text.
    ''' </summary>
    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_AA_L_07_CBox2Shear.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class carries the same four forwards as wBDRS_AA_L_07_CBox2Shear, each bound to a member of
''' cBDRS_AA_L_07_CBox2ShearRt.
''' </summary>
Friend Class wBDRS_AA_L_07_CBox2ShearRt
    Inherits cWrapper(Of cBDRS_AA_L_07_CBox2ShearRt)
    Implements cBDRS_AA_L_07_CBox2ShearRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2ShearRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_AA_L_07_CBox2ShearRt.GetCapacityParamString


        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBox2ShearRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The wrapper does not check whether a request takes the Double or the String form. Calling
    ''' the wrong form still reaches ObjInner, and its return code or exception is the outcome.
    ''' </summary>
    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_AA_L_07_CBox2ShearRt.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_AA_L_07_CBoxFlexRt and matches wBDRS_AA_L_07_CBox2FlexRt member for
''' member, with each member bound to its own interface.
''' </summary>
Friend Class wBDRS_AA_L_07_CBoxFlexRt
    Inherits cWrapper(Of cBDRS_AA_L_07_CBoxFlexRt)
    Implements cBDRS_AA_L_07_CBoxFlexRt

    ''' <summary>
    ''' A misspelled RequestName is not caught here. The call still goes through, and ObjInner's
    ''' Integer or exception is the caller's only report.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxFlexRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxFlexRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' With no state of its own, the class shares nothing between concurrent calls on one instance. Any
''' contention or ordering among them arises inside ObjInner.
''' </summary>
Friend Class wBDRS_AA_L_07_CBoxMinBarRt
    Inherits cWrapper(Of cBDRS_AA_L_07_CBoxMinBarRt)
    Implements cBDRS_AA_L_07_CBoxMinBarRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxMinBarRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The Double is forwarded as is, so the wrapper does no unit conversion or scaling.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxMinBarRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class offers the four Double and String forwards for cBDRS_AA_L_07_CBoxShearRt. Text values
''' can travel only through the String pair, since a Double cannot hold them.
''' </summary>
Friend Class wBDRS_AA_L_07_CBoxShearRt
    Inherits cWrapper(Of cBDRS_AA_L_07_CBoxShearRt)
    Implements cBDRS_AA_L_07_CBoxShearRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxShearRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Value starts as whatever the caller's variable holds. If ObjInner returns without assigning
    ''' it, the caller keeps that old string.
    ''' </summary>
    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_AA_L_07_CBoxShearRt.GetCapacityParamString


        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_CBoxShearRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Item is an Integer in both the String and Double forms, so the same index reaches ObjInner
    ''' whichever value type is used.
    ''' </summary>
    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_AA_L_07_CBoxShearRt.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class forwards the Double capacity pair of cBDRS_AA_L_07_PCCompFlex. It has no String
''' members, so text values cannot be sent through it.
''' </summary>
Friend Class wBDRS_AA_L_07_PCCompFlex
    Inherits cWrapper(Of cBDRS_AA_L_07_PCCompFlex)
    Implements cBDRS_AA_L_07_PCCompFlex

    ''' <summary>
    ''' This method is Private, so it cannot be called on the class type. A caller first assigns the
    ''' object to a cBDRS_AA_L_07_PCCompFlex variable, which is a widening conversion because the
    ''' class implements that interface.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_PCCompFlex.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_PCCompFlex.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_AA_L_07_PCCFlexRt with the same two forwards, and its constructor hands
''' the caller's channel name to the base unchanged.
''' </summary>
Friend Class wBDRS_AA_L_07_PCCFlexRt
    Inherits cWrapper(Of cBDRS_AA_L_07_PCCFlexRt)
    Implements cBDRS_AA_L_07_PCCFlexRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_PCCFlexRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_PCCFlexRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class forwards the Double get and set of cBDRS_AA_L_07_PCCMinBarRt, one inner call per
''' interface call.
''' </summary>
Friend Class wBDRS_AA_L_07_PCCMinBarRt
    Inherits cWrapper(Of cBDRS_AA_L_07_PCCMinBarRt)
    Implements cBDRS_AA_L_07_PCCMinBarRt

    ''' <summary>
    ''' The wrapper does no rounding, so a Double such as 0.30000000000000004 comes back bit for bit
    ''' as ObjInner wrote it.
    ''' </summary>
    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_PCCMinBarRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_PCCMinBarRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class has both Double and String capacity forwards for cBDRS_AA_L_07_PCCompShear, arranged
''' as in the other Shear wrappers.
''' </summary>
Friend Class wBDRS_AA_L_07_PCCompShear
    Inherits cWrapper(Of cBDRS_AA_L_07_PCCompShear)
    Implements cBDRS_AA_L_07_PCCompShear

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_PCCompShear.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The Integer from the String get is passed back the same way as the Double get's, untouched
    ''' by the wrapper.
    ''' </summary>
    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_AA_L_07_PCCompShear.GetCapacityParamString


        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_PCCompShear.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_AA_L_07_PCCompShear.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_AA_L_07_PCCShearRt with the four capacity forwards, two for Double values
''' and two for String values.
''' </summary>
Friend Class wBDRS_AA_L_07_PCCShearRt
    Inherits cWrapper(Of cBDRS_AA_L_07_PCCShearRt)
    Implements cBDRS_AA_L_07_PCCShearRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_PCCShearRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_AA_L_07_PCCShearRt.GetCapacityParamString


        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_PCCShearRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_AA_L_07_PCCShearRt.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class forwards the Double pair of cBDRS_AA_L_07_PCCompStress and has nothing beyond the two
''' calls and the constructor.
''' </summary>
Friend Class wBDRS_AA_L_07_PCCompStress
    Inherits cWrapper(Of cBDRS_AA_L_07_PCCompStress)
    Implements cBDRS_AA_L_07_PCCompStress

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_PCCompStress.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' A set whose Value equals what ObjInner already holds is still sent, since the wrapper keeps
    ''' nothing to compare against.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_PCCompStress.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_AA_L_07_SICompConstr with the Double capacity get and set.
''' </summary>
Friend Class wBDRS_AA_L_07_SICompConstr
    Inherits cWrapper(Of cBDRS_AA_L_07_SICompConstr)
    Implements cBDRS_AA_L_07_SICompConstr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SICompConstr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SICompConstr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' Besides the usual capacity pair, this class adds a demand get and set that take a DemandName in
''' addition to RequestName and Item.
''' </summary>
Friend Class wBDRS_AA_L_07_SICompConstNS
    Inherits cWrapper(Of cBDRS_AA_L_07_SICompConstNS)
    Implements cBDRS_AA_L_07_SICompConstNS

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SICompConstNS.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' A demand value is addressed by three keys, and all three reach ObjInner in the order given.
    ''' Value comes back through ByRef as in the capacity get.
    ''' </summary>
    Private Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SICompConstNS.GetDemandParam


        ' The argument order, RequestName then DemandName, must match the inner member. Both are
        ' String, so a swap would still compile and send each name to the other's slot.
        GetDemandParam = ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SICompConstNS.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Value is ByVal in the demand set, as in the capacity set, so the caller's variable is not
    ''' touched.
    ''' </summary>
    Private Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SICompConstNS.SetDemandParam


        SetDemandParam = ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)


    End Function

    ''' <summary>
    ''' Having demand members does not change construction, which still takes only the channel name.
    ''' </summary>
    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class forwards the Double capacity pair of cBDRS_AA_L_07_SICompServ. Each call goes to
''' ObjInner once, with no retry if it fails.
''' </summary>
Friend Class wBDRS_AA_L_07_SICompServ
    Inherits cWrapper(Of cBDRS_AA_L_07_SICompServ)
    Implements cBDRS_AA_L_07_SICompServ

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SICompServ.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The set returns ObjInner's code without reading it, so this class treats a failed set and a
    ''' successful one alike.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SICompServ.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_AA_L_07_SICompServRt. Its methods and constructor read the same as in
''' wBDRS_AA_L_07_SICompServ and differ only in the interface they are bound to.
''' </summary>
Friend Class wBDRS_AA_L_07_SICompServRt
    Inherits cWrapper(Of cBDRS_AA_L_07_SICompServRt)
    Implements cBDRS_AA_L_07_SICompServRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SICompServRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SICompServRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This is the Double-only forwarder for cBDRS_AA_L_07_SICompStr. As a Friend class it cannot be
''' named by code outside its assembly, which can use only the interface.
''' </summary>
Friend Class wBDRS_AA_L_07_SICompStr
    Inherits cWrapper(Of cBDRS_AA_L_07_SICompStr)
    Implements cBDRS_AA_L_07_SICompStr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SICompStr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Value has no default, so the caller must supply one. A 0 is sent as 0 rather than treated as
    ''' missing.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SICompStr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_AA_L_07_SICompStrRt with the same Double get and set. Nothing in it
''' depends on which request names exist.
''' </summary>
Friend Class wBDRS_AA_L_07_SICompStrRt
    Inherits cWrapper(Of cBDRS_AA_L_07_SICompStrRt)
    Implements cBDRS_AA_L_07_SICompStrRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SICompStrRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SICompStrRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class forwards the Double capacity pair of cBDRS_AA_L_07_SINCompServRt. An exception from
''' ObjInner passes through with its original type, because nothing here catches or wraps it.
''' </summary>
Friend Class wBDRS_AA_L_07_SINCompServRt
    Inherits cWrapper(Of cBDRS_AA_L_07_SINCompServRt)
    Implements cBDRS_AA_L_07_SINCompServRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SINCompServRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SINCompServRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' In this Double get and set for cBDRS_AA_L_07_SINCompStrRt, the getter's result depends wholly on
''' ObjInner, since the method has no branch or local variable.
''' </summary>
Friend Class wBDRS_AA_L_07_SINCompStrRt
    Inherits cWrapper(Of cBDRS_AA_L_07_SINCompStrRt)
    Implements cBDRS_AA_L_07_SINCompStrRt

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SINCompStrRt.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SINCompStrRt.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_AA_L_07_SUCompConstr with the same two forwards as
''' wBDRS_AA_L_07_SICompConstr, each bound to its own interface member.
''' </summary>
Friend Class wBDRS_AA_L_07_SUCompConstr
    Inherits cWrapper(Of cBDRS_AA_L_07_SUCompConstr)
    Implements cBDRS_AA_L_07_SUCompConstr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompConstr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompConstr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class has the same capacity and demand members as wBDRS_AA_L_07_SICompConstNS, bound to
''' cBDRS_AA_L_07_SUCompConstNS.
''' </summary>
Friend Class wBDRS_AA_L_07_SUCompConstNS
    Inherits cWrapper(Of cBDRS_AA_L_07_SUCompConstNS)
    Implements cBDRS_AA_L_07_SUCompConstNS

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompConstNS.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Value flows back through two ByRef hops, from ObjInner to this parameter and on to the
    ''' caller's variable.
    ''' </summary>
    Private Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompConstNS.GetDemandParam


        GetDemandParam = ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompConstNS.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' DemandName is forwarded as given, so a demand set with a Nothing or empty DemandName still
    ''' reaches ObjInner.
    ''' </summary>
    Private Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompConstNS.SetDemandParam


        SetDemandParam = ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class provides the Double pair for cBDRS_AA_L_07_SUCompServ. A get issued before any set
''' returns whatever ObjInner holds, not a value from the wrapper.
''' </summary>
Friend Class wBDRS_AA_L_07_SUCompServ
    Inherits cWrapper(Of cBDRS_AA_L_07_SUCompServ)
    Implements cBDRS_AA_L_07_SUCompServ

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompServ.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompServ.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class forwards cBDRS_AA_L_07_SUCompStr. Its methods are one line each, so behavior lives in
''' ObjInner or cWrapper, not here.
''' </summary>
Friend Class wBDRS_AA_L_07_SUCompStr
    Inherits cWrapper(Of cBDRS_AA_L_07_SUCompStr)
    Implements cBDRS_AA_L_07_SUCompStr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompStr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_AA_L_07_SUCompStr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class opens the cBDRS_CANCSAS606 wrappers, which follow the same forwarding pattern as the
''' cBDRS_AA_L_07 ones above, each with its own interface.
''' </summary>
Friend Class wBDRS_CANCSAS606_CBox2Flex
    Inherits cWrapper(Of cBDRS_CANCSAS606_CBox2Flex)
    Implements cBDRS_CANCSAS606_CBox2Flex

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_CBox2Flex.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The forward is identical to the AA_L_07 sets, so a Double sent here reaches ObjInner
    ''' unchanged in the same way.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_CBox2Flex.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class has Double and String capacity forwards for cBDRS_CANCSAS606_CBox2Shr, arranged as in
''' wBDRS_AA_L_07_CBox2Shear.
''' </summary>
Friend Class wBDRS_CANCSAS606_CBox2Shr
    Inherits cWrapper(Of cBDRS_CANCSAS606_CBox2Shr)
    Implements cBDRS_CANCSAS606_CBox2Shr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_CBox2Shr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' Text returned through Value is not checked or reformatted. Its spaces, case and length are
    ''' exactly as ObjInner left them.
    ''' </summary>
    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_CANCSAS606_CBox2Shr.GetCapacityParamString


        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_CBox2Shr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The String set and the Double set share their RequestName and Item parameters but are
    ''' separate inner calls, so calling one never calls the other.
    ''' </summary>
    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_CANCSAS606_CBox2Shr.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class forwards the Double capacity pair of cBDRS_CANCSAS606_CBox2Str and has no String
''' members.
''' </summary>
Friend Class wBDRS_CANCSAS606_CBox2Str
    Inherits cWrapper(Of cBDRS_CANCSAS606_CBox2Str)
    Implements cBDRS_CANCSAS606_CBox2Str

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_CBox2Str.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_CBox2Str.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_CANCSAS606_CBoxFlex with the Double get and set. Its constructor requires
''' a channel name like every other wrapper here.
''' </summary>
Friend Class wBDRS_CANCSAS606_CBoxFlex
    Inherits cWrapper(Of cBDRS_CANCSAS606_CBoxFlex)
    Implements cBDRS_CANCSAS606_CBoxFlex

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_CBoxFlex.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_CBoxFlex.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class offers the four capacity forwards of cBDRS_CANCSAS606_CBoxShr, so callers choose the
''' Double or String pair by value type.
''' </summary>
Friend Class wBDRS_CANCSAS606_CBoxShr
    Inherits cWrapper(Of cBDRS_CANCSAS606_CBoxShr)
    Implements cBDRS_CANCSAS606_CBoxShr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_CBoxShr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' A caller passing a variable that holds Nothing may get a string back, if ObjInner assigns
    ''' one, since the ByRef slot is filled on return.
    ''' </summary>
    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_CANCSAS606_CBoxShr.GetCapacityParamString


        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_CBoxShr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_CANCSAS606_CBoxShr.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' In this Double-only wrapper for cBDRS_CANCSAS606_CBoxStr, removing a member from its interface
''' would leave that forward as a Private method no caller can reach.
''' </summary>
Friend Class wBDRS_CANCSAS606_CBoxStr
    Inherits cWrapper(Of cBDRS_CANCSAS606_CBoxStr)
    Implements cBDRS_CANCSAS606_CBoxStr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_CBoxStr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_CBoxStr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class forwards cBDRS_CANCSAS606_PCCompFlex's Double pair, one inner call per interface call
''' and with no state between calls.
''' </summary>
Friend Class wBDRS_CANCSAS606_PCCompFlex
    Inherits cWrapper(Of cBDRS_CANCSAS606_PCCompFlex)
    Implements cBDRS_CANCSAS606_PCCompFlex

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_PCCompFlex.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_PCCompFlex.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class has Double and String forwards for cBDRS_CANCSAS606_PCCompShr, matching
''' wBDRS_AA_L_07_PCCompShear apart from the interface.
''' </summary>
Friend Class wBDRS_CANCSAS606_PCCompShr
    Inherits cWrapper(Of cBDRS_CANCSAS606_PCCompShr)
    Implements cBDRS_CANCSAS606_PCCompShr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_PCCompShr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer Implements cBDRS_CANCSAS606_PCCompShr.GetCapacityParamString


        GetCapacityParamString = ObjInner.GetCapacityParamString(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_PCCompShr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The String Value is ByVal, so an empty string and Nothing reach ObjInner as two different
    ''' arguments.
    ''' </summary>
    Private Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer Implements cBDRS_CANCSAS606_PCCompShr.SetCapacityParamString


        SetCapacityParamString = ObjInner.SetCapacityParamString(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class wraps cBDRS_CANCSAS606_PCCompStr with the Double get and set only.
''' </summary>
Friend Class wBDRS_CANCSAS606_PCCompStr
    Inherits cWrapper(Of cBDRS_CANCSAS606_PCCompStr)
    Implements cBDRS_CANCSAS606_PCCompStr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CANCSAS606_PCCompStr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CANCSAS606_PCCompStr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class starts the cBDRS_CSAS606 wrappers, whose interface names lack the CAN prefix used
''' just above. Only the Implements clauses tie each class to its interface.
''' </summary>
Friend Class wBDRS_CSAS606_SICompCnstr
    Inherits cWrapper(Of cBDRS_CSAS606_SICompCnstr)
    Implements cBDRS_CSAS606_SICompCnstr

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CSAS606_SICompCnstr.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' The set passes RequestName, Item and Value in that order, matching the inner member's
    ''' parameter order.
    ''' </summary>
    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CSAS606_SICompCnstr.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function

    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class

''' <summary>
''' This class adds the demand get and set to the capacity pair for cBDRS_CSAS606_SICompCnstNS, with
''' the same shape as the AA_L_07 ConstNS wrappers.
''' </summary>
Friend Class wBDRS_CSAS606_SICompCnstNS
    Inherits cWrapper(Of cBDRS_CSAS606_SICompCnstNS)
    Implements cBDRS_CSAS606_SICompCnstNS

    Private Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CSAS606_SICompCnstNS.GetCapacityParam


        GetCapacityParam = ObjInner.GetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' All four arguments are forwarded positionally. Value is the only one whose change is seen by
    ''' the caller, being the only ByRef parameter.
    ''' </summary>
    Private Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer Implements cBDRS_CSAS606_SICompCnstNS.GetDemandParam


        GetDemandParam = ObjInner.GetDemandParam(RequestName, DemandName, Item, Value)


    End Function


    Private Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CSAS606_SICompCnstNS.SetCapacityParam


        SetCapacityParam = ObjInner.SetCapacityParam(RequestName, Item, Value)


    End Function


    ''' <summary>
    ''' If ObjInner throws on a demand set, the function-name assignment is skipped and the
    ''' exception reaches the caller.
    ''' </summary>
    Private Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer Implements cBDRS_CSAS606_SICompCnstNS.SetDemandParam


        SetDemandParam = ObjInner.SetDemandParam(RequestName, DemandName, Item, Value)


    End Function

    ''' <summary>
    ''' Construction ends after the base call, so the wrapper can be used as soon as New returns.
    ''' </summary>
    Public Sub New(ByVal channelName As String)

        MyBase.New(channelName)

    End Sub

End Class
