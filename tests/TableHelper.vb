Imports System.Reflection
Imports WitnessSim

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Builds a table as Program does, and reaches Module1's private state and FormTable's handlers by
''' reflection so that a test can lay a known deal.
''' </summary>
Module TableHelper
    Private ReadOnly Module1Type As Type = GetType(FormTable).Assembly.GetType("WitnessSim.Module1")
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static Or BindingFlags.Instance

    Sub NewTable(Players As Integer)
        FormPlay?.Dispose()                                         'its timer must not tick into the next test
        FormPlay = New FormTable()
        Initial_Proc()
        PlayerNum = Players
        SetUpA()
    End Sub

    Function Field(Name As String) As Object
        Return Module1Type.GetField(Name, Flags).GetValue(Nothing)
    End Function

    Sub SetField(Name As String, Value As Object)
        Module1Type.GetField(Name, Flags).SetValue(Nothing, Value)
    End Sub

    Function CallModule(Name As String, ParamArray Args() As Object) As Object
        Return Module1Type.GetMethod(Name, Flags).Invoke(Nothing, Args)
    End Function

    ''' <summary>Raises one of the table's event handlers as a click on Sender would.</summary>
    Sub Click(Handler As String, Sender As Object)
        Raise(FormPlay, Handler, Sender)
    End Sub

    ''' <summary>Runs Handler, an event handler of Target, as if Sender had raised its event.</summary>
    Sub Raise(Target As Object, Handler As String, Sender As Object)
        Target.GetType().GetMethod(Handler, Flags).Invoke(Target, {Sender, EventArgs.Empty})
    End Sub

    ''' <summary>Reads a field of a structure held in one of Module1's arrays.</summary>
    Function Part(ArrayName As String, Member As String, ParamArray Index() As Integer) As Object
        Dim Item As Object = If(Index.Length = 0, Field(ArrayName), DirectCast(Field(ArrayName), Array).GetValue(Index))
        Return Item.GetType().GetField(Member).GetValue(Item)
    End Function

    ''' <summary>Puts the card (Witness, Identity) into PlayerHand(Player, Slot).</summary>
    Sub SetHand(Player As Integer, Slot As Integer, Witness As Integer, Identity As Integer)
        Dim Hands As Array = Field("PlayerHand")
        Dim Card As ValueType = Hands.GetValue(Player, Slot)           'ValueType: VB copies a boxed structure held As Object
        Card.GetType().GetField("Witness").SetValue(Card, Witness)
        Card.GetType().GetField("Identity").SetValue(Card, Identity)
        Hands.SetValue(Card, Player, Slot)
    End Sub

    ''' <summary>Opens every identity of Witness but Ids, so that only Ids can be its hidden card.</summary>
    Sub Leave(Witness As Integer, ParamArray Ids() As Integer)
        Dim Open As Array = Field("OpenSituation")
        Dim Count As Integer = 0
        For Identity As Integer = 1 To DirectCast(Field("SituationNum"), Integer())(Witness)
            If Array.IndexOf(Ids, Identity) < 0 Then
                Count += 1
                Open.SetValue(Identity, Witness, Count)
            End If
        Next
        DirectCast(Field("OpenSituationNum"), Integer())(Witness) = Count
    End Sub

    ''' <summary>Stacks Chips, in placing order, in slot Slot of Witness for Player.</summary>
    Sub PutChips(Witness As Integer, Slot As Integer, Player As Integer, ParamArray Chips() As Integer)
        Dim Slots As Array = Field("ChipOnWitness")
        Dim Info As ValueType = Slots.GetValue(Witness, Slot)
        Dim Points(3) As Integer
        Chips.CopyTo(Points, 1)
        Info.GetType().GetField("Player").SetValue(Info, Player)
        Info.GetType().GetField("Count").SetValue(Info, Chips.Length)
        Info.GetType().GetField("Point").SetValue(Info, Points)
        Slots.SetValue(Info, Witness, Slot)
    End Sub

    Function HandIndex(Player As Integer) As List(Of Integer)
        Return DirectCast(Field("HandIndex"), List(Of Integer)())(Player)
    End Function

    Function PlayerChip(Player As Integer, Chip As Integer) As Integer
        Return DirectCast(Field("PlayerChip"), Integer(,))(Player, Chip)
    End Function
End Module
