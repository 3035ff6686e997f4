Imports System.Runtime.InteropServices

''' <summary>
''' Root of the LRFD 2007 checks. DispIds 1 to 35 follow the alphabetical order of member names. A
''' new member must take DispId 36 or higher rather than being inserted in name order, since
''' renumbering breaks callers that invoke by DispId. Every sub-interface property is read-only, so
''' clients change values through the returned interfaces and cannot replace them.
''' </summary>
<System.Runtime.InteropServices.Guid("d6f86211-2995-44d7-955a-47bdbdeef548")> _
Public Interface cBDRS_AASHTO_LRFD_2007

    ''' <summary>
    ''' Concrete box flexure, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> ReadOnly Property ConcBoxFlexure() As cBDRS_AA_L_07_CBoxFlex

    ''' <summary>
    ''' Flexure rating, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> ReadOnly Property ConcBoxFlexureRating() As cBDRS_AA_L_07_CBoxFlexRt

    ''' <summary>
    ''' Minimum bar rating, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(3)> ReadOnly Property ConcBoxMinBarRating() As cBDRS_AA_L_07_CBoxMinBarRt

    ''' <summary>
    ''' The LRFD principal interface has only the capacity pair. The STD 2002 principal interface
    ''' also has demand members, so code moving between the two cannot assume demand access.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> ReadOnly Property ConcBoxPrincipal() As cBDRS_AA_L_07_CBoxPrin

    ''' <summary>
    ''' Shear, with numeric and string capacity members at DispIds 1 to 4.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(5)> ReadOnly Property ConcBoxShear() As cBDRS_AA_L_07_CBoxShear

    ''' <summary>
    ''' Shear rating, with the same four-member layout as ConcBoxShear.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(6)> ReadOnly Property ConcBoxShearRating() As cBDRS_AA_L_07_CBoxShearRt

    ''' <summary>
    ''' The LRFD stress interface has no demand members, unlike cBDRS_AA_S_02_CBoxStress.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(7)> ReadOnly Property ConcBoxStress() As cBDRS_AA_L_07_CBoxStress

    ''' <summary>
    ''' Second concrete box set begins here. These interfaces mirror the ConcBox members above under
    ''' different Guids and are not interchangeable with them.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(8)> ReadOnly Property ConcBox2Flexure() As cBDRS_AA_L_07_CBox2Flex

    ''' <summary>
    ''' Flexure rating for the second box set, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(9)> ReadOnly Property ConcBox2FlexureRating() As cBDRS_AA_L_07_CBox2FlexRt

    ''' <summary>
    ''' Minimum bar rating for the second box set, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(10)> ReadOnly Property ConcBox2MinBarRating() As cBDRS_AA_L_07_CBox2MinBarRt

    ''' <summary>
    ''' Shear for the second box set, with numeric and string capacity members.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(11)> ReadOnly Property ConcBox2Shear() As cBDRS_AA_L_07_CBox2Shear

    ''' <summary>
    ''' Shear rating for the second box set, with numeric and string capacity members.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(12)> ReadOnly Property ConcBox2ShearRating() As cBDRS_AA_L_07_CBox2ShearRt

    ''' <summary>
    ''' Stress for the second box set, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(13)> ReadOnly Property ConcBox2Stress() As cBDRS_AA_L_07_CBox2Stress

    ' Gets the specification check type for a named request
    <System.Runtime.InteropServices.DispId(14)> Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer

    ' Gets the value of a parameter used to define live load distribution factors in the specification check
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(15)> Function GetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ''' <summary>
    ''' Precast composite flexure, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(16)> ReadOnly Property PrecastCompFlexure() As cBDRS_AA_L_07_PCCompFlex

    ''' <summary>
    ''' Precast flexure rating, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(17)> ReadOnly Property PrecastCompFlexureRating() As cBDRS_AA_L_07_PCCFlexRt

    ''' <summary>
    ''' Precast minimum bar rating, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(18)> ReadOnly Property PrecastCompMinBarRating() As cBDRS_AA_L_07_PCCMinBarRt

    ''' <summary>
    ''' Precast shear, with numeric and string capacity members. The numeric setter is DispId 3.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(19)> ReadOnly Property PrecastCompShear() As cBDRS_AA_L_07_PCCompShear

    ''' <summary>
    ''' Precast shear rating, with the same layout as PrecastCompShear.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(20)> ReadOnly Property PrecastCompShearRating() As cBDRS_AA_L_07_PCCShearRt

    ''' <summary>
    ''' Precast stress, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(21)> ReadOnly Property PrecastCompStress() As cBDRS_AA_L_07_PCCompStress

    ' Sets the specification check type for a named request
    <System.Runtime.InteropServices.DispId(22)> Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer

    ' Sets the value of a parameter used to define live load distribution factors in the specification check
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(23)> Function SetLiveLoadDistrib(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    <System.Runtime.InteropServices.DispId(24)> ReadOnly Property SteelICompConstruct() As cBDRS_AA_L_07_SICompConstr

    <System.Runtime.InteropServices.DispId(25)> ReadOnly Property SteelICompConstructNonStgd() As cBDRS_AA_L_07_SICompConstNS

    <System.Runtime.InteropServices.DispId(26)> ReadOnly Property SteelICompService() As cBDRS_AA_L_07_SICompServ

    <System.Runtime.InteropServices.DispId(27)> ReadOnly Property SteelICompServiceRating() As cBDRS_AA_L_07_SICompServRt

    <System.Runtime.InteropServices.DispId(28)> ReadOnly Property SteelICompStrength() As cBDRS_AA_L_07_SICompStr

    <System.Runtime.InteropServices.DispId(29)> ReadOnly Property SteelICompStrengthRating() As cBDRS_AA_L_07_SICompStrRt

    ''' <summary>
    ''' Non-composite service rating, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(30)> ReadOnly Property SteelINonCompServiceRating() As cBDRS_AA_L_07_SINCompServRt

    ''' <summary>
    ''' Non-composite strength rating, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(31)> ReadOnly Property SteelINonCompStrengthRating() As cBDRS_AA_L_07_SINCompStrRt

    ''' <summary>
    ''' Steel U composite construction, capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(32)> ReadOnly Property SteelUCompConstruct() As cBDRS_AA_L_07_SUCompConstr

    ''' <summary>
    ''' Non-staged steel U construction, with capacity and demand members.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(33)> ReadOnly Property SteelUCompConstructNonStgd() As cBDRS_AA_L_07_SUCompConstNS

    ''' <summary>
    ''' Steel U composite service, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(34)> ReadOnly Property SteelUCompService() As cBDRS_AA_L_07_SUCompServ

    ''' <summary>
    ''' Steel U composite strength, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(35)> ReadOnly Property SteelUCompStrength() As cBDRS_AA_L_07_SUCompStr

End Interface


''' <summary>
''' Root of the STD 2002 checks. DispIds 1 to 6 again follow the alphabetical order of member names.
''' Unlike the LRFD root, it has no live load distribution members.
''' </summary>
<System.Runtime.InteropServices.Guid("152B0825-034C-4371-8CB7-9E9CD0F2DA85")> _
Public Interface cBDRS_AASHTO_STD_2002

    ''' <summary>
    ''' STD 2002 box flexure, numeric capacity only.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> ReadOnly Property ConcBoxFlexure() As cBDRS_AA_S_02_CBoxFlex

    ''' <summary>
    ''' STD 2002 box principal, with capacity and demand members.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> ReadOnly Property ConcBoxPrincipal() As cBDRS_AA_S_02_CBoxPrin

    ''' <summary>
    ''' STD 2002 box shear, with numeric and string capacity members.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(3)> ReadOnly Property ConcBoxShear() As cBDRS_AA_S_02_CBoxShear

    ''' <summary>
    ''' STD 2002 box stress, with capacity and demand members.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> ReadOnly Property ConcBoxStress() As cBDRS_AA_S_02_CBoxStress

    ' Gets the specification check type for a named request
    <System.Runtime.InteropServices.DispId(5)> Function GetCheckType(ByVal RequestName As String, ByRef CheckType As Integer) As Integer

    ' Sets the specification check type for a named request
    <System.Runtime.InteropServices.DispId(6)> Function SetCheckType(ByVal RequestName As String, ByVal CheckType As Integer) As Integer

End Interface


''' <summary>
''' Demand members take DemandName alongside RequestName and Item. Getter and setter of each kind
''' share the argument order, so a value read can be written back unchanged with the same arguments.
''' </summary>
<System.Runtime.InteropServices.Guid("df067d35-e22d-4e87-a36c-d7876809d6c3")> _
Public Interface cBDRS_AA_S_02_CBoxPrin

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Gets the value of a demand parameter in the specification check
    ' Call GetCapacityParam to get the corresponding capacity requirement, if any.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    ' Sets the value of a demand parameter in the specification check
    ' Call SetCapacityParam to set the corresponding capacity requirement, if any.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' The string variants sit at DispIds 2 and 4 between the numeric ones. Keep that order, because
''' the dual vtable slots follow declaration order.
''' </summary>
<System.Runtime.InteropServices.Guid("71e8d194-5caa-4e50-9f3d-3309665e6ac1")> _
Public Interface cBDRS_AA_S_02_CBoxShear

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer

    ' Sets the value of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    ' Sets the value of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer

End Interface


''' <summary>
''' Same four-member layout as cBDRS_AA_S_02_CBoxPrin, but a different Guid, so the two cannot be
''' exchanged at the COM level.
''' </summary>
<System.Runtime.InteropServices.Guid("4106328d-44bd-494e-a34f-5d08c23442de")> _
Public Interface cBDRS_AA_S_02_CBoxStress

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Gets the value of a demand parameter in the specification check
    ' Call GetCapacityParam to get the corresponding capacity requirement, if any.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    ' Sets the value of a demand parameter in the specification check
    ' Call SetCapacityParam to set the corresponding capacity requirement, if any.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetDemandParam(ByVal RequestName As String, ByVal DemandName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBoxShearRating, with the same layout as cBDRS_AA_L_07_CBoxShear.
''' </summary>
<System.Runtime.InteropServices.Guid("f287a815-539a-444d-b28e-4efa206846df")> _
Public Interface cBDRS_AA_L_07_CBoxShearRt

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer

    ' Sets the value of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    ' Sets the value of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer

End Interface

''' <summary>
''' Returned by PrecastCompShear. The string getter returns text through ByRef Value, and the
''' integer return carries the status.
''' </summary>
<System.Runtime.InteropServices.Guid("466882c5-e281-44aa-b3dc-5fdd6eda977a")> _
Public Interface cBDRS_AA_L_07_PCCompShear

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer

End Interface


''' <summary>
''' Returned by PrecastCompShearRating, with the same layout as cBDRS_AA_L_07_PCCompShear under its
''' own Guid.
''' </summary>
<System.Runtime.InteropServices.Guid("87c44b5d-fb71-412c-9333-c9f40681bb7b")> _
Public Interface cBDRS_AA_L_07_PCCShearRt

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer

    ' Sets the value of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    ' Sets the value of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer

End Interface


''' <summary>
''' Returned by ConcBoxFlexure on the STD 2002 root. It has the numeric pair only.
''' </summary>
<System.Runtime.InteropServices.Guid("7fdc679d-e1b1-44a6-b2f1-ff8531f33d90")> _
Public Interface cBDRS_AA_S_02_CBoxFlex

    ' Gets the value of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBoxFlexure on the LRFD root. The member name matches the STD 2002 property, but
''' the type and Guid differ.
''' </summary>
<System.Runtime.InteropServices.Guid("a25610d1-06ac-40b2-b8cd-b3c72cbdec95")> _
Public Interface cBDRS_AA_L_07_CBoxFlex

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBoxFlexureRating.
''' </summary>
<System.Runtime.InteropServices.Guid("ef3679c4-4c44-4f8d-b7a6-2afe597bb2cd")> _
Public Interface cBDRS_AA_L_07_CBoxFlexRt

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBoxMinBarRating.
''' </summary>
<System.Runtime.InteropServices.Guid("99172686-91f8-43e7-92b3-33bc4ee4e080")> _
Public Interface cBDRS_AA_L_07_CBoxMinBarRt
    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBoxPrincipal on the LRFD root. It has capacity members only.
''' </summary>
<System.Runtime.InteropServices.Guid("50312af9-ca22-4c1b-a973-61607980c112")> _
Public Interface cBDRS_AA_L_07_CBoxPrin

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by ConcBoxShear on the LRFD root.
''' </summary>
<System.Runtime.InteropServices.Guid("713aaf74-a307-42cf-9865-79954bc6240c")> _
Public Interface cBDRS_AA_L_07_CBoxShear

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As String) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(3)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As String) As Integer

End Interface


''' <summary>
''' Returned by ConcBoxStress on the LRFD root. It has capacity members only.
''' </summary>
<System.Runtime.InteropServices.Guid("7b1bc99f-af89-49ca-8d25-70a357f87201")> _
Public Interface cBDRS_AA_L_07_CBoxStress

    'Gets the value of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by PrecastCompFlexureRating.
''' </summary>
<System.Runtime.InteropServices.Guid("fdd5fa95-912b-457f-ab81-661142ab66ef")> _
Public Interface cBDRS_AA_L_07_PCCFlexRt

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface

''' <summary>
''' Returned by PrecastCompMinBarRating.
''' </summary>
<System.Runtime.InteropServices.Guid("7265532d-8da3-459c-9ad3-f2123e79a871")> _
Public Interface cBDRS_AA_L_07_PCCMinBarRt

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by PrecastCompFlexure.
''' </summary>
<System.Runtime.InteropServices.Guid("0563b65d-866f-4280-ab9a-d99ae8c9a973")> _
Public Interface cBDRS_AA_L_07_PCCompFlex

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by PrecastCompStress.
''' </summary>
<System.Runtime.InteropServices.Guid("3d2bbb70-e507-4675-a4cf-62221b01d30f")> _
Public Interface cBDRS_AA_L_07_PCCompStress

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by SteelICompServiceRating.
''' </summary>
<System.Runtime.InteropServices.Guid("c979d891-e995-460e-8552-4b40d78996c3")> _
Public Interface cBDRS_AA_L_07_SICompServRt

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by SteelICompStrengthRating.
''' </summary>
<System.Runtime.InteropServices.Guid("3546e230-3aaf-4870-9476-2b9dd38628ef")> _
Public Interface cBDRS_AA_L_07_SICompStrRt

    ' Gets the value  of a capacity parameter in the specification check
    ' Call GetDemandParam to get the capacity requirement, if required.
    ' Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    ' Sets the value  of a capacity parameter in the specification check
    ' Call SetDemandParam to set the capacity requirement, if required.
    ' Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by SteelINonCompServiceRating.
''' </summary>
<System.Runtime.InteropServices.Guid("db3cf47d-3640-4a1b-af92-d6fd3eab5e01")> _
Public Interface cBDRS_AA_L_07_SINCompServRt

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value  of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by SteelINonCompStrengthRating.
''' </summary>
<System.Runtime.InteropServices.Guid("91118e40-a493-43ee-b481-208bfd04652d")> _
Public Interface cBDRS_AA_L_07_SINCompStrRt

    'Gets the value  of a capacity parameter in the specification check
    'Call GetDemandParam to get the capacity requirement, if required.
    'Returns zero if value is successfully retrieved
    <System.Runtime.InteropServices.DispId(1)> Function GetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByRef Value As Double) As Integer

    'Sets the value of a capacity parameter in the specification check
    'Call SetDemandParam to set the capacity requirement, if required.
    'Returns zero if value is successfully set
    <System.Runtime.InteropServices.DispId(2)> Function SetCapacityParam(ByVal RequestName As String, ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
