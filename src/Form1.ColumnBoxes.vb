' Holds Form1's public control fields: three TextBoxes suffixed 0 to 2, three TextBoxes with plain
' numeric names, one Button, and long numbered TextBox runs, all declared WithEvents so Handles
' clauses in the class can bind to them. Each field starts as Nothing, and nothing here creates or
' places a control, so the code that assigns these fields decides which controls exist and when
' their handlers begin firing. Inheriting Form applies to the whole of Form1, so no other part of
' the class may name a different base class.
Partial Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' WithEvents ties every Handles clause that names one of these fields to the field itself.
	''' Assigning a new TextBox moves those handlers from the old control to the new one, and
	''' assigning Nothing leaves no handler attached. Renaming a field breaks each Handles clause
	''' that names it.
	''' </summary>
	Public WithEvents _Text44_2 As System.Windows.Forms.TextBox
	''' <summary>
	''' Because each field is Public, code outside Form1 can replace or clear it, and doing so moves
	''' or drops that field's Handles bindings without any notice to Form1.
	''' </summary>
	Public WithEvents _Text44_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text44_0 As System.Windows.Forms.TextBox
	''' <summary>
	''' Command19 is the only Button declared here, and a handler bound through Handles
	''' Command19.Click does not run until a Button is assigned to this field.
	''' </summary>
	Public WithEvents Command19 As System.Windows.Forms.Button
	''' <summary>
	''' Text10, Text16 and Text7 carry no underscore suffix and are declared out of numeric order.
	''' Field order does not set tab order or layout, which come from each control's own properties
	''' such as TabIndex and Location.
	''' </summary>
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	Public WithEvents Text16 As System.Windows.Forms.TextBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	''' <summary>
	''' The _Text43 fields run from suffix 39 down to 1 in declaration order. The order is only
	''' textual, so reordering these lines changes no binding or run-time behaviour.
	''' </summary>
	Public WithEvents _Text43_39 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_38 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_37 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_36 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_35 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_34 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_33 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_32 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_31 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_30 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_29 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_28 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_27 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_26 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_25 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_24 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_23 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_22 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_21 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_20 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_19 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_18 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_17 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_16 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_15 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_14 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_13 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_12 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_11 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_10 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_9 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text43_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' The _Text42 run covers suffixes 39 down to 0, which is 40 fields against the 39 in the
	''' _Text43 run above. Code that walks both runs by suffix must not assume the runs have equal
	''' lengths.
	''' </summary>
	Public WithEvents _Text42_39 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_38 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_37 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_36 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_35 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_34 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_33 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_32 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_31 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_30 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_29 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_28 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_27 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_26 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_25 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_24 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_23 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_22 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_21 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_20 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_19 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_18 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_17 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_16 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_15 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_14 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_13 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_12 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_11 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_10 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_9 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text42_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Handles clause that names a _Text41 field needs that exact field declared WithEvents
    ''' somewhere in Form1, or the class does not compile.
    ''' </summary>
    Public WithEvents _Text41_39 As System.Windows.Forms.TextBox
    Public WithEvents _Text41_38 As System.Windows.Forms.TextBox
    Public WithEvents _Text41_37 As System.Windows.Forms.TextBox
    Public WithEvents _Text41_36 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' _Text41_35 is the last field in this part of the class. New fields can go here or in any
    ''' other part of Form1, because all partial parts merge into one type.
    ''' </summary>
    Public WithEvents _Text41_35 As System.Windows.Forms.TextBox
End Class
