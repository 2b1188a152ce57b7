Namespace ref.nl.minlnv.machtigingen.v3

	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class vastleggenMachtigingenResponseType
		Inherits BrireTix.ref.nl.minlnv.machtigingen.v3.vastleggenMachtigingenType

		''' <summary>
		''' Backing array for the per-authorization results. Each entry is written as its own
		''' machtigingenResponse element directly under this type, with no wrapping list element.
		''' </summary>
		Private machtigingenResponseField() As BrireTix.ref.nl.minlnv.machtigingen.v3.machtigingVastleggenResponseType

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("machtigingenResponse", Order:=0)> _
		Public Property machtigingenResponse() As BrireTix.ref.nl.minlnv.machtigingen.v3.machtigingVastleggenResponseType()
			Get
				' Returns the stored array itself, so editing its entries in place changes this
				' object without raising a change notice.
				Return Me.machtigingenResponseField
			End Get
			Set
				Me.machtigingenResponseField = value
				' The notice is raised only after the field is stored, so a listener that reads
				' the property sees the new array. The string must match the property name for
				' bound listeners to react.
				Me.RaisePropertyChanged("machtigingenResponse")
			End Set
		End Property
	End Class

	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class machtigingVastleggenResponseType
		Inherits BrireTix.ref.nl.minlnv.machtigingen.v3.machtigingVastleggenType

		''' <summary>
		''' Processing outcome for this single authorization. It is written after the members
		''' inherited from machtigingVastleggenType, because the serializer writes base-class
		''' elements first.
		''' </summary>
		Private verwerkingsresultaatField As BrireTix.ref.nl.minlnv.machtigingen.v3.verwerkingsresultaatType

		Private korteOmschrijvingOvereenkomstField As String

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property verwerkingsresultaat() As BrireTix.ref.nl.minlnv.machtigingen.v3.verwerkingsresultaatType
			Get
				Return Me.verwerkingsresultaatField
			End Get
			Set
				Me.verwerkingsresultaatField = value
				Me.RaisePropertyChanged("verwerkingsresultaat")
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
		Public Property korteOmschrijvingOvereenkomst() As String
			Get
				Return Me.korteOmschrijvingOvereenkomstField
			End Get
			Set
				Me.korteOmschrijvingOvereenkomstField = value
				' Same store-then-notify order as the other setters. Order values 0 and 1 place
				' verwerkingsresultaat before this element, and once one member uses Order, every
				' serialized member of the class must use it.
				Me.RaisePropertyChanged("korteOmschrijvingOvereenkomst")
			End Set
		End Property
	End Class

End Namespace
