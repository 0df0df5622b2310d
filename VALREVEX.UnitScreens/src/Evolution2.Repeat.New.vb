' Hooks the form's status labels to shared mouse hover handlers when the form is built. The
' designer code creates the controls first, and then thirteen labels each receive the same
' MouseEnter and MouseLeave pair, so any per-label behaviour in those handlers has to come from
' their sender argument.
Partial Class Evolution2

    Public Sub New()
        InitializeComponent()
        ' InitializeComponent must run before this, because the label fields are assigned there;
        ' calling AddHandler on an event of a field that is still Nothing would throw. The labels
        ' are not listed in numeric order, which has no effect because each subscription is
        ' independent.
        AddHandler lblVtStatus1.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus1.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus14.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus14.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus8.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus8.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus10.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus10.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus4.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus4.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus13.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus13.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus7.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus7.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus12.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus12.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus6.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus6.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus9.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus9.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus3.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus3.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus11.MouseLeave, AddressOf lblVtStatus_MouseLeave
        AddHandler lblVtStatus11.MouseEnter, AddressOf lblVtStatus_MouseEnter
        AddHandler lblVtStatus5.MouseLeave, AddressOf lblVtStatus_MouseLeave
        ' Each AddHandler adds one more subscription, so listing a label twice would run its
        ' handler twice for each mouse event.
        AddHandler lblVtStatus5.MouseEnter, AddressOf lblVtStatus_MouseEnter
    End Sub

End Class
