Imports System.Runtime.InteropServices

''' <summary>
''' COM interface for the object returned by the ConcBoxStress property (DispId 3) of
''' cBDRS_CAN_CSA_S6_06. The Guid is the identity that registered clients bind to, so it must not
''' change while the members stay the same. Any change to a signature or to member order needs a new
''' Guid. There is no InterfaceType attribute, so .NET exposes the interface as dual. That makes
''' both the vtable slot order, which follows declaration order, and the DispIds part of the
''' contract. On the Get method, treat Value as meaningful only after a zero return, because the
''' declaration makes no promise about it otherwise.
''' </summary>
<Guid("09e9a691-19f8-4ee7-859e-3fa1ce1fa95c")>
Public Interface cBDRS_CANCSAS606_CBoxStr

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_CBoxStr.GetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_CBoxStr.SetCapacityParam
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by PrecastCompFlexure (DispId 9) of cBDRS_CAN_CSA_S6_06. Only double-valued capacity
''' parameters are exposed. GetCapacityParam is DispId 1 and SetCapacityParam is DispId 2, the same
''' layout as every other two-member interface in this file. The Guid alone keeps this type distinct
''' from those look-alikes.
''' </summary>
<Guid("708888bf-5ee0-45a0-9179-822b5d0b993e")>
Public Interface cBDRS_CANCSAS606_PCCompFlex

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_PCCompFlex.GetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_PCCompFlex.SetCapacityParam   
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by PrecastCompShear (DispId 10). This interface also carries string-valued capacity
''' parameters, and the String variants are interleaved with the double ones. Here
''' GetCapacityParamString takes DispId 2 and SetCapacityParam moves to DispId 3. A late-bound
''' caller that reuses DispIds cached from a two-member interface would reach the wrong method.
''' Numeric and string items go through separate methods, so an item must be read and written with
''' the variant that matches its value type.
''' </summary>
<Guid("cf9d2e2a-f8a4-448c-a481-6e698f68e4b4")>
Public Interface cBDRS_CANCSAS606_PCCompShr

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_PCCompShr.GetCapacityParam   
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_PCCompShr.GetCapacityParamString 
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As String) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_PCCompShr.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_PCCompShr.SetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As String) As Integer
End Interface


''' <summary>
''' Returned by PrecastCompStress (DispId 11). It has the same two-member, double-only layout as the
''' flexure interface. Its members match that interface one for one, but COM treats the two as
''' unrelated because of their different Guids. An object exposing one cannot be cast to the other.
''' </summary>
<Guid("2aaddb5a-be6d-4bdc-8a22-9f11a5a0600c")>
Public Interface cBDRS_CANCSAS606_PCCompStr

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_PCCompStr.GetCapacityParam 
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSAS606_PCCompStr.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Returned by SteelUCompConstruct (DispId 18) of cBDRS_CAN_CSA_S6_06. It exposes capacity
''' parameters only. Demand parameters for this group are reached through the NonStgd interface that
''' follows, not through this one.
''' </summary>
<Guid("f516cbee-596b-48ba-b8a6-a9097c8c012b")>
Public Interface cBDRS_CANCSA_S6_06_SteelUCompConstructibility

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompConstructibility.GetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompConstructibility.SetCapacityParam   
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Returned by SteelUCompConstructNonStgd (DispId 19). It is the only Canadian steel U interface
''' with demand parameters, and those take a DemandName beside RequestName and Item. The DispIds run
''' 1 for get capacity, 2 for get demand, 3 for set capacity and 4 for set demand. So
''' SetCapacityParam is 3 here but 2 on the plain constructibility interface above. Appending
''' members keeps 1–4 valid; inserting one between them shifts the vtable for early-bound callers.
''' </summary>
<Guid("82554e73-e747-406e-986b-2d79cff7bc24")>
Public Interface cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.GetCapacityParam
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.GetDemandParam 
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
    ByVal DemandName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.SetCapacityParam
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer
    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd.SetDemandParam
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
     ByVal DemandName As String, _
     ByVal Item As Integer, _
     ByVal Value As Double) As Integer
End Interface


''' <summary>
''' Returned by SteelUCompService (DispId 20). Get and Set differ only in Value. On Get it is ByRef
''' and so marshalled in and out, while Set takes it ByVal and nothing comes back through it. The
''' Integer return is the only channel for failure.
''' </summary>
<Guid("6995363f-98ac-4ecc-87d8-5a14974ce22d")>
Public Interface cBDRS_CANCSA_S6_06_SteelUCompService

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompService.GetCapacityParam 
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompService.SetCapacityParam 
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface


''' <summary>
''' Returned by SteelUCompStrength (DispId 21). The layout matches the service interface, and the
''' separate Guid is what tells the two apart.
''' </summary>
<Guid("59679d6a-e799-4a2d-a28d-a7305671c3b6")>
Public Interface cBDRS_CANCSA_S6_06_SteelUCompStrength

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompStrength.GetCapacityParam 
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSA_S6_06_SteelUCompStrength.SetCapacityParam 
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface


''' <summary>
''' Root interface for the Canadian code. It has four methods on the bridge itself and read-only
''' properties that each hand out one sub-object. DispIds are set explicitly and do not follow
''' declaration order (7, 8, 12, 13, then 14–17, 9–11, 1–6, 18–21), so late-bound scripts do not
''' depend on how the members are listed. Early-bound clients still depend on declaration order
''' through the vtable, so new members may only be appended. Every number from 1 to 21 is taken, so
''' the next member needs 22 or above. CheckType and the live-load Item are declared as plain
''' Integer. Any Integer therefore passes the COM boundary, and the return code is the only report
''' of a bad value. Value from a Get is meaningful only after a zero return.
''' </summary>
<Guid("aabd5b81-6237-4016-b62a-1dc886973ed0")>
Public Interface cBDRS_CAN_CSA_S6_06

    ' *********************************************************************************************
    '   BDRS_CAN_CSA_S6_06.GetCheckType        
    ' *********************************************************************************************
    ' This function is used to retrieve the current calculation of a specific limit state on a specific bridge.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(7)> Function GetCheckType(ByVal RequestName As String, _
                                      ByRef CheckType As Integer) As Integer

    ' *********************************************************************************************
    '   BDRS_CANCSAS606.GetLiveLoadDistrib
    ' *********************************************************************************************
    ' This function is used to retrieve the live load distrib parameter in a CAN_CSA_S6-06 bridge.
    '
    ' In Item specify one of the following enumeration members:
    '   eBDRS_CANCSAS606_LiveLoadDistrib.secondLaneFactor or
    '   eBDRS_CANCSAS606_LiveLoadDistrib.presencemFactor
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(8)> Function GetLiveLoadDistrib(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CAN_CSA_S6_06.SetCheckType         
    ' *********************************************************************************************
    ' This function is used to adjust the current calculation of a specific limit state on a specific bridge.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(12)> Function SetCheckType(ByVal RequestName As String, _
                                       ByVal CheckType As Integer) As Integer

    ' *********************************************************************************************
    ' BDRS_CAN_CSA_S6_06.SetLiveLoadDistrib
    ' *********************************************************************************************
    ' This function is used to set the live load distrib parameter in a CAN_CSA_S6-06 bridge.
    '
    ' In Item specify one of the following enumeration members:
    '   eBDRS_CANCSAS606_LiveLoadDistrib.secondLaneFactor or
    '   eBDRS_CANCSAS606_LiveLoadDistrib.presencemFactor
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(13)> Function SetLiveLoadDistrib(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer

    <DispId(14)> ReadOnly Property SteelICompConstruct() As cBDRS_CSAS606_SICompCnstr
    <DispId(15)> ReadOnly Property SteelICompConstructNonStgd() As cBDRS_CSAS606_SICompCnstNS
    <DispId(16)> ReadOnly Property SteelICompService() As cBDRS_CSAS606_SICompServ
    <DispId(17)> ReadOnly Property SteelICompStrength() As cBDRS_CSAS606_SICompStr

    ''' <summary>
    ''' The precast properties hold DispIds 9–11 even though they appear after 14–17. Moving these
    ''' lines would keep their DispIds but change their vtable slots, which breaks early-bound
    ''' clients.
    ''' </summary>
    <DispId(9)> ReadOnly Property PrecastCompFlexure() As cBDRS_CANCSAS606_PCCompFlex
    <DispId(10)> ReadOnly Property PrecastCompShear() As cBDRS_CANCSAS606_PCCompShr
    <DispId(11)> ReadOnly Property PrecastCompStress() As cBDRS_CANCSAS606_PCCompStr
    ''' <summary>
    ''' The concrete box properties hold the lowest DispIds, 1–6. ConcBox and ConcBox2 each return
    ''' their own flexure, shear and stress types. A sub-object from one set cannot be used where
    ''' the other is expected.
    ''' </summary>
    <DispId(1)> ReadOnly Property ConcBoxFlexure() As cBDRS_CANCSAS606_CBoxFlex
    <DispId(2)> ReadOnly Property ConcBoxShear() As cBDRS_CANCSAS606_CBoxShr
    <DispId(3)> ReadOnly Property ConcBoxStress() As cBDRS_CANCSAS606_CBoxStr
    <DispId(4)> ReadOnly Property ConcBox2Flexure() As cBDRS_CANCSAS606_CBox2Flex
    <DispId(5)> ReadOnly Property ConcBox2Shear() As cBDRS_CANCSAS606_CBox2Shr
    <DispId(6)> ReadOnly Property ConcBox2Stress() As cBDRS_CANCSAS606_CBox2Str

    ''' <summary>
    ''' The steel U properties take DispIds 18–21. In cBDRS_EUROCODE the same names sit at 19–23
    ''' because that interface adds SteelICompRebar. SteelUCompService, for example, is 20 here and
    ''' 22 there. A DispId table cached for one code must not be reused for the other.
    ''' </summary>
    <DispId(18)> ReadOnly Property SteelUCompConstruct() As cBDRS_CANCSA_S6_06_SteelUCompConstructibility
    <DispId(19)> ReadOnly Property SteelUCompConstructNonStgd() As cBDRS_CANCSA_S6_06_SteelUCompConstructibilityNonStgd
    <DispId(20)> ReadOnly Property SteelUCompService() As cBDRS_CANCSA_S6_06_SteelUCompService
    <DispId(21)> ReadOnly Property SteelUCompStrength() As cBDRS_CANCSA_S6_06_SteelUCompStrength

End Interface


''' <summary>
''' Interface for the cBDRS_CJ_D62_04 CBoxCrkPrin check, with capacity and demand parameters. Demand
''' calls need a DemandName in addition to RequestName and Item, so the same Item number can address
''' different values under different demands. DispIds run 1 for get capacity, 2 for get demand, 3
''' for set capacity and 4 for set demand. Keep that order when adding members so early-bound slots
''' stay put.
''' </summary>
<Guid("feff0318-acc0-473f-81f9-929ce19351a8")>
Public Interface cBDRS_CJ_D62_04_CBoxCrkPrin

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkPrin.GetCapacityParam
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkPrin.GetDemandParam  
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkPrin.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkPrin.SetDemandParam
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByVal Value As Double) As Integer


End Interface


''' <summary>
''' Interface for the cBDRS_CJ_D62_04 CBoxCrkStr check. It uses the same four-member capacity and
''' demand layout as CBoxCrkPrin but has its own Guid. The two are distinct COM types even though
''' every signature matches.
''' </summary>
<Guid("7b3ebfe4-bba9-42a8-9485-50b86957f70f")>
Public Interface cBDRS_CJ_D62_04_CBoxCrkStr

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkStr.GetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkStr.GetDemandParam  
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkStr.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkStr.SetDemandParam
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Interface for the cBDRS_CJ_D62_04 CBoxCrkWth check. Unlike the other crack interfaces it has
''' only capacity parameters. SetCapacityParam is DispId 2 here, not 3.
''' </summary>
<Guid("6906c6c4-d7ee-473f-b320-5b1c3e67bec5")>
Public Interface cBDRS_CJ_D62_04_CBoxCrkWth

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkWth.GetCapacityParam 
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxCrkWth.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Interface for the cBDRS_CJ_D62_04 CBoxFlex check, with capacity and demand parameters in the
''' standard four-member order. A demand value is read and written with the same RequestName,
''' DemandName and Item triple.
''' </summary>
<Guid("86cc00db-ecf4-4b35-b98a-ba3170c0f3a7")>
Public Interface cBDRS_CJ_D62_04_CBoxFlex

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxFlex.GetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxFlex.GetDemandParam  
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxFlex.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxFlex.SetDemandParam
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByVal Value As Double) As Integer

End Interface


''' <summary>
''' Interface for the cBDRS_CJ_D62_04 CBoxPrin check. It uses the same four-member capacity and
''' demand layout as CBoxFlex, with its own Guid.
''' </summary>
<Guid("2f6c9c19-d7be-4e29-8a7f-5869d3ef2d85")>
Public Interface cBDRS_CJ_D62_04_CBoxPrin

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxPrin.GetCapacityParam
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxPrin.GetDemandParam 
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxPrin.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxPrin.SetDemandParam
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Interface for the cBDRS_CJ_D62_04 CBoxShear check. This is the one interface in that group with
''' string-valued capacity items and no demand methods. DispId 2 is GetCapacityParamString here,
''' while on the other four-member interfaces of this group it is GetDemandParam. A caller binding
''' by number must know which kind of interface it holds.
''' </summary>
<Guid("be30fc4e-80e1-49ee-9d60-b6530f7dee0e")>
Public Interface cBDRS_CJ_D62_04_CBoxShear

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxShear.GetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxShear.GetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As String) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxShear.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxShear.SetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As String) As Integer

End Interface

''' <summary>
''' Interface for the cBDRS_CJ_D62_04 CBoxStress check, with capacity and demand parameters in the
''' standard four-member order.
''' </summary>
<Guid("71a46866-ea91-4f65-8b7f-9d9f298fbf64")>
Public Interface cBDRS_CJ_D62_04_CBoxStress

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxStress.GetCapacityParam       
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxStress.GetDemandParam     
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxStress.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxStress.SetDemandParam 
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
                                        ByVal DemandName As String, _
                                        ByVal Item As Integer, _
                                        ByVal Value As Double) As Integer

End Interface

''' <summary>
''' Interface for the cBDRS_CJ_D62_04 CBoxTdnStr check. It has only the two-member capacity layout,
''' with Get at DispId 1 and Set at DispId 2.
''' </summary>
<Guid("c3425766-3100-45f6-b9b1-be1d5f62d49e")>
Public Interface cBDRS_CJ_D62_04_CBoxTdnStr

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxTdnStr.GetCapacityParam   
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CJ_D62_04_CBoxTdnStr.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

End Interface

''' <summary>
''' Returned by SteelICompConstructNonStgd (DispId 15) of cBDRS_CAN_CSA_S6_06. It uses the
''' four-member capacity and demand layout. The banner comments spell the name differently from the
''' interface itself, and the declared name cBDRS_CSAS606_SICompCnstNS is the one COM clients and
''' the property type use.
''' </summary>
<Guid("bc1939ea-9cef-4338-931d-6614a73a80a3")>
Public Interface cBDRS_CSAS606_SICompCnstNS
    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompCnstrctNonStgd.GetCapacityParam
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompCnstrctNonStgd.GetDemandParam 
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
    ByVal DemandName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompCnstrctNonStgd.SetCapacityParam
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer
    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompCnstrctNonStgd.SetDemandParam
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
     ByVal DemandName As String, _
     ByVal Item As Integer, _
     ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Returned by SteelICompConstruct (DispId 14). It exposes capacity parameters only. Demand
''' parameters for this girder type go through the NonStgd interface.
''' </summary>
<Guid("cfa38ef4-525d-4374-810b-323667cd0509")>
Public Interface cBDRS_CSAS606_SICompCnstr


    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompCnstr.GetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompCnstr.SetCapacityParam   
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Returned by SteelICompService (DispId 16). It uses the two-member double-only layout.
''' </summary>
<Guid("39387654-93d9-4937-88c1-e9487644008f")>
Public Interface cBDRS_CSAS606_SICompServ


    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompServ.GetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompServ.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface


''' <summary>
''' Returned by SteelICompStrength (DispId 17). It uses the two-member double-only layout, distinct
''' from the service interface only by Guid.
''' </summary>
<Guid("f3c3d1bb-ca1f-47bd-9962-6a42a3d7e521")>
Public Interface cBDRS_CSAS606_SICompStr

    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompStr.GetCapacityParam       
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_CSAS606_SICompStr.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface

<Guid("4da7053b-0c08-403e-b300-d6d598de2d44")>
Public Interface cBDRS_EUROCODE

    ' *********************************************************************************************
    '   BDRS_EUROCODE.GetCheckType           
    ' *********************************************************************************************
    ' This function is used to retrieve the current calculation of a specific limit state on a specific bridge.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(7)> Function GetCheckType(ByVal RequestName As String, _
                                      ByRef CheckType As Integer) As Integer


    ' *********************************************************************************************
    '   BDRS_EUROCODE.GetLiveLoadDistrib          
    ' *********************************************************************************************
    ' This function is used to get the live load distrib parameter in a EUROCODE bridge.
    '
    ' In Item specify one of the following enumeration members:
    '   eBDRS_EUROCODE_LiveLoadDistrib.secondLaneFactor or
    '   eBDRS_EUROCODE_LiveLoadDistrib.presencemFactor
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(8)> Function GetLiveLoadDistrib(ByVal RequestName As String, _
                                            ByVal Item As Integer, _
                                            ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE.SetCheckType      
    ' *********************************************************************************************
    ' This function is used to adjust the current calculation of a specific limit state on a specific bridge.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(12)> Function SetCheckType(ByVal RequestName As String, _
                                       ByVal CheckType As Integer) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE.SetLiveLoadDistrib   
    ' *********************************************************************************************
    ' This function is used to set the live load distrib parameter in a EUROCODE bridge.
    '
    ' In Item specify one of the following enumeration members:
    '   eBDRS_EUROCODE_LiveLoadDistrib.secondLaneFactor or
    '   eBDRS_EUROCODE_LiveLoadDistrib.presencemFactor
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(13)> Function SetLiveLoadDistrib(ByVal RequestName As String, _
                                             ByVal Item As Integer, _
                                             ByVal Value As Double) As Integer

    <DispId(14)> ReadOnly Property SteelICompConstruct() As cBDRS_EUROCODE_SICmpCnstr
    <DispId(15)> ReadOnly Property SteelICompConstructNonStgd() As cBDRS_EUROCODE_SICmpCnstNS
    <DispId(16)> ReadOnly Property SteelICompRebar() As cBDRS_EUROCODE_SICompSrvRb
    <DispId(17)> ReadOnly Property SteelICompService() As cBDRS_EUROCODE_SICompServ
    <DispId(18)> ReadOnly Property SteelICompStrength() As cBDRS_EUROCODE_SICompUlt


    ''' <summary>
    ''' The precast properties keep DispIds 9–11, the same numbers as in the Canadian interface.
    ''' Their types are the Eurocode PCComp interfaces.
    ''' </summary>
    <DispId(9)> ReadOnly Property PrecastCompFlexure() As cBDRS_EUROCODE_PCCompFlex
    <DispId(10)> ReadOnly Property PrecastCompShear() As cBDRS_EUROCODE_PCCompShr
    <DispId(11)> ReadOnly Property PrecastCompStress() As cBDRS_EUROCODE_PCCompStr
    ''' <summary>
    ''' The concrete box properties keep DispIds 1–6, as in the Canadian interface. ConcBox and
    ''' ConcBox2 return separate flexure, shear and stress types.
    ''' </summary>
    <DispId(1)> ReadOnly Property ConcBoxFlexure() As cBDRS_EUROCODE_CBoxFlex
    <DispId(2)> ReadOnly Property ConcBoxShear() As cBDRS_EUROCODE_CBoxShr
    <DispId(3)> ReadOnly Property ConcBoxStress() As cBDRS_EUROCODE_CBoxStr
    <DispId(4)> ReadOnly Property ConcBox2Flexure() As cBDRS_EUROCODE_CBox2Flex
    <DispId(5)> ReadOnly Property ConcBox2Shear() As cBDRS_EUROCODE_CBox2Shr
    <DispId(6)> ReadOnly Property ConcBox2Stress() As cBDRS_EUROCODE_CBox2Str

    ''' <summary>
    ''' The steel U properties take DispIds 19–23. SteelUCompRebar at 21 has no counterpart in the
    ''' Canadian interface, so Service and Strength end up at 22 and 23.
    ''' </summary>
    <DispId(19)> ReadOnly Property SteelUCompConstruct() As cBDRS_EUROCODE_SteelUCompConstructibility
    <DispId(20)> ReadOnly Property SteelUCompConstructNonStgd() As cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd
    <DispId(21)> ReadOnly Property SteelUCompRebar() As cBDRS_EUROCODE_SteelUCompServiceRebar
    <DispId(22)> ReadOnly Property SteelUCompService() As cBDRS_EUROCODE_SteelUCompService
    <DispId(23)> ReadOnly Property SteelUCompStrength() As cBDRS_EUROCODE_SteelUCompUltimate

End Interface

''' <summary>
''' Returned by ConcBox2Flexure (DispId 4) of cBDRS_EUROCODE. It uses the two-member double-only
''' layout.
''' </summary>
<Guid("48b41615-f7c8-477a-93c2-c4be85f82fb3")>
Public Interface cBDRS_EUROCODE_CBox2Flex

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBox2Flex.GetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBox2Flex.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

End Interface

''' <summary>
''' Returned by ConcBox2Shear (DispId 5). It carries string-valued capacity items, with DispIds 1
''' get, 2 get string, 3 set and 4 set string. SetCapacityParam is therefore 3 here, unlike the
''' two-member interfaces around it.
''' </summary>
<Guid("949e22e7-11c7-4995-bb09-fa00414038e4")>
Public Interface cBDRS_EUROCODE_CBox2Shr

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBox2Shr.GetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBox2Shr.GetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As String) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBox2Shr.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBox2Shr.SetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As String) As Integer

End Interface

''' <summary>
''' Returned by ConcBox2Stress (DispId 6). It uses the two-member double-only layout.
''' </summary>
<Guid("27621213-3030-4540-ae25-df891ed514f7")>
Public Interface cBDRS_EUROCODE_CBox2Str
    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBox2Str.GetCapacityParam 
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBox2Str.SetCapacityParam
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Returned by ConcBoxFlexure (DispId 1). It has the same members as the ConcBox2 flexure
''' interface, but a different Guid makes it a separate COM type.
''' </summary>
<Guid("1e0e5079-699e-4e92-97d7-810aaafc20ca")>
Public Interface cBDRS_EUROCODE_CBoxFlex
    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBoxFlex.GetCapacityParam        
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBoxFlex.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

End Interface

''' <summary>
''' Returned by ConcBoxShear (DispId 2). It uses the four-member layout with string variants,
''' matching the ConcBox2 shear interface member for member.
''' </summary>
<Guid("c32d237e-9cb4-4aa8-bfc1-769035670866")>
Public Interface cBDRS_EUROCODE_CBoxShr

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBoxShr.GetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBoxShr.GetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As String) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBoxShr.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBoxShr.SetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As String) As Integer
End Interface

''' <summary>
''' Returned by ConcBoxStress (DispId 3). It uses the two-member double-only layout.
''' </summary>
<Guid("709c25b9-8a33-40f0-8dbe-a96770e9ba3c")>
Public Interface cBDRS_EUROCODE_CBoxStr

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBoxStr.GetCapacityParam       
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_CBoxStr.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Returned by PrecastCompFlexure (DispId 9) of cBDRS_EUROCODE. It uses the two-member double-only
''' layout.
''' </summary>
<Guid("15ffd4f7-4a83-484c-9f5f-384f34c53193")>
Public Interface cBDRS_EUROCODE_PCCompFlex
    ' *********************************************************************************************
    '   BDRS_EUROCODE_PCCompFlex.GetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_PCCompFlex.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Returned by PrecastCompShear (DispId 10). String-valued items use their own Get and Set pair.
''' SetCapacityParam sits at DispId 3 because GetCapacityParamString takes 2.
''' </summary>
<Guid("194ba40d-da71-4cac-8d78-4b9d705d92e5")>
Public Interface cBDRS_EUROCODE_PCCompShr
    ' *********************************************************************************************
    '   BDRS_EUROCODE_PCCompShr.GetCapacityParam       
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_PCCompShr.GetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As String) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_PCCompShr.SetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_PCCompShr.SetCapacityParamString
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter - for string value parameter type.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetCapacityParamString(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As String) As Integer


End Interface

''' <summary>
''' Returned by PrecastCompStress (DispId 11). It uses the two-member double-only layout.
''' </summary>
<Guid("af43ec2b-504f-479e-981d-00d88c345983")>
Public Interface cBDRS_EUROCODE_PCCompStr
    ' *********************************************************************************************
    '   BDRS_EUROCODE_PCCompStr.GetCapacityParam        
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_PCCompStr.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Returned by SteelICompConstructNonStgd (DispId 15) of cBDRS_EUROCODE. It uses the four-member
''' capacity and demand layout. The banner comments name it with SIComp, but the declared name is
''' cBDRS_EUROCODE_SICmpCnstNS, and that is the name the property type and COM clients use.
''' </summary>
<Guid("161e10c0-d39c-41b9-9b0d-aa8286fc941b")>
Public Interface cBDRS_EUROCODE_SICmpCnstNS
    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompCnstNS.GetCapacityParam
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompCnstNS.GetDemandParam 
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
    ByVal DemandName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompCnstNS.SetCapacityParam
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer
    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompCnstNS.SetDemandParam
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
     ByVal DemandName As String, _
     ByVal Item As Integer, _
     ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Returned by SteelICompConstruct (DispId 14). It exposes capacity parameters only. The banner
''' spelling differs from the declared name cBDRS_EUROCODE_SICmpCnstr, which is the one that binds.
''' </summary>
<Guid("63a457f3-010c-4a53-a91f-83f56f494621")>
Public Interface cBDRS_EUROCODE_SICmpCnstr
    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompCnstr.GetCapacityParam   
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompCnstr.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Returned by SteelICompService (DispId 17). It uses the two-member double-only layout.
''' </summary>
<Guid("05a04c55-1974-44a1-ab4d-d8ba85915d35")>
Public Interface cBDRS_EUROCODE_SICompServ

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompServ.GetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompServ.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Returned by SteelICompRebar (DispId 16), a check that the Canadian interface does not offer. It
''' uses the two-member double-only layout.
''' </summary>
<Guid("15b1e31a-b00c-468a-a952-041d185af855")>
Public Interface cBDRS_EUROCODE_SICompSrvRb

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompSrvRb.GetCapacityParam         
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompSrvRb.SetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Returned by SteelICompStrength (DispId 18). It uses the two-member double-only layout.
''' </summary>
<Guid("d2b16920-b231-4394-b6f0-7094290b0569")>
Public Interface cBDRS_EUROCODE_SICompUlt
    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompUlt.GetCapacityParam       
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SICompUlt.SetCapacityParam        
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Returned by SteelUCompConstruct (DispId 19) of cBDRS_EUROCODE. It exposes capacity parameters
''' only.
''' </summary>
<Guid("f0ff89ff-1062-4007-8217-ba99a9f9b067")>
Public Interface cBDRS_EUROCODE_SteelUCompConstructibility

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompConstructibility.GetCapacityParam
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompConstructibility.SetCapacityParam
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer

End Interface

''' <summary>
''' Returned by SteelUCompConstructNonStgd (DispId 20). It uses the four-member capacity and demand
''' layout. Demand calls need DemandName in addition to RequestName and Item.
''' </summary>
<Guid("5ae55f7e-1822-44c0-ab1e-8b4ca2e71a79")>
Public Interface cBDRS_EUROCODE_SteelUCompConstructibilityNonStgd

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompConstructibilityNonStgd.GetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompConstructibilityNonStgd.GetDemandParam   
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
    ByVal DemandName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompConstructibilityNonStgd.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer
    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompConstructibilityNonStgd.SetDemandParam   
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
     ByVal DemandName As String, _
     ByVal Item As Integer, _
     ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Returned by SteelUCompService (DispId 22). It uses the two-member double-only layout.
''' </summary>
<Guid("13d14d8f-080a-4594-9771-6cfc93c3cfee")>
Public Interface cBDRS_EUROCODE_SteelUCompService

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompService.GetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompService.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Returned by SteelUCompRebar (DispId 21). It uses the two-member double-only layout.
''' </summary>
<Guid("e4dacd0c-fce4-4214-a9e2-bf2384febeb3")>
Public Interface cBDRS_EUROCODE_SteelUCompServiceRebar

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompServiceRebar.GetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompServiceRebar.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Returned by SteelUCompStrength (DispId 23). It uses the two-member double-only layout.
''' </summary>
<Guid("3bdd3c60-cb24-4315-a5cd-5f4e86e2e057")>
Public Interface cBDRS_EUROCODE_SteelUCompUltimate

    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompUltimate.GetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_EUROCODE_SteelUCompUltimate.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface

<Guid("95bed9df-7d9d-4e40-b8c5-46df2d2fe28b")>
Public Interface cBDRS_IRC2010_SteelICompConstructibility
    ' *********************************************************************************************
    '   BDRS_IRC2010_StlCmpCnstrctbly.GetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
     ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_IRC2010_StlCmpCnstrctbly.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
     ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Interface for the IRC2010 steel I NonStgd constructibility check. It uses the four-member
''' capacity and demand layout, with DispIds 1 get capacity, 2 get demand, 3 set capacity and 4 set
''' demand.
''' </summary>
<Guid("84126601-ad36-4d13-aa66-fed900a87304")>
Public Interface cBDRS_IRC2010_SteelICompConstructibilityNonStgd
    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelICompConstructibilityNonStgd.GetCapacityParam
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelICompConstructibilityNonStgd.GetDemandParam 
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
    ByVal DemandName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelICompConstructibilityNonStgd.SetCapacityParam
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer
    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelICompConstructibilityNonStgd.SetDemandParam
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
     ByVal DemandName As String, _
     ByVal Item As Integer, _
     ByVal Value As Double) As Integer

End Interface

<Guid("b90d5d70-7315-4eb1-959c-193cd1af95d0")>
Public Interface cBDRS_IRC2010_SteelICompRebar

    ' *********************************************************************************************
    '   BDRS_IRC2010_StlCmpRebar.GetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_IRC2010_StlCmpRebar.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

<Guid("5d8ed1a7-b7cd-4102-9fa8-82c51a4b6557")>
Public Interface cBDRS_IRC2010_SteelICompService

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelICompService.GetCapacityParam        
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelICompService.SetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

<Guid("f2e001c5-19a4-4779-b97a-64688537ae16")>
Public Interface cBDRS_IRC2010_SteelICompStrength
    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelICompStrength.GetCapacityParam       
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelICompStrength.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

End Interface

''' <summary>
''' Interface for the IRC2010 steel U constructibility check, with capacity parameters only. Demand
''' parameters for this girder type go through the NonStgd interface.
''' </summary>
<Guid("0f3e5f26-1575-4968-a1d8-ed4a28e5759b")>
Public Interface cBDRS_IRC2010_SteelUCompConstructibility

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompCnstrctbly.GetCapacityParam   
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer
    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompCnstrctbly.SetCapacityParam     
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer

End Interface

''' <summary>
''' Interface for the IRC2010 steel U NonStgd constructibility check. It uses the four-member
''' capacity and demand layout.
''' </summary>
<Guid("4c954241-115b-4c84-8c7f-b5e1a32e264a")>
Public Interface cBDRS_IRC2010_SteelUCompConstructibilityNonStgd

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompConstructibilityNonStgd.GetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompConstructibilityNonStgd.GetDemandParam
    ' *********************************************************************************************
    ' This function is used to get a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function GetDemandParam(ByVal RequestName As String, _
    ByVal DemandName As String, _
    ByVal Item As Integer, _
    ByRef Value As Double) As Integer

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompConstructibilityNonStgd.SetCapacityParam  
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(3)> Function SetCapacityParam(ByVal RequestName As String, _
    ByVal Item As Integer, _
    ByVal Value As Double) As Integer
    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompConstructibilityNonStgd.SetDemandParam  
    ' *********************************************************************************************
    ' This function is used to set a Demand Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(4)> Function SetDemandParam(ByVal RequestName As String, _
     ByVal DemandName As String, _
     ByVal Item As Integer, _
     ByVal Value As Double) As Integer
End Interface

''' <summary>
''' Interface for the IRC2010 steel U rebar check. It uses the two-member double-only layout.
''' </summary>
<Guid("f019d852-a580-4c33-af09-f97a2fda1166")>
Public Interface cBDRS_IRC2010_SteelUCompRebar

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompRebar.GetCapacityParam   
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompRebar.SetCapacityParam    
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer


End Interface

''' <summary>
''' Interface for the IRC2010 steel U service check. It uses the two-member double-only layout, with
''' Get at DispId 1 and Set at DispId 2.
''' </summary>
<Guid("e6910fac-3094-46de-ae26-391c81ab8a27")>
Public Interface cBDRS_IRC2010_SteelUCompService

    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompService.GetCapacityParam       
    ' *********************************************************************************************
    ' This function is used to get a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(1)> Function GetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByRef Value As Double) As Integer


    ' *********************************************************************************************
    '   BDRS_IRC2010_SteelUCompService.SetCapacityParam      
    ' *********************************************************************************************
    ' This function is used to set a Capacity Parameter.
    '
    ' Returns 0 if successful, else it returns a nonzero error code
    <DispId(2)> Function SetCapacityParam(ByVal RequestName As String, _
                                          ByVal Item As Integer, _
                                          ByVal Value As Double) As Integer
End Interface
