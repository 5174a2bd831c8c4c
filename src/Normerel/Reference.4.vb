Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace Normerel

	''' <summary>
	''' One clinic registration result. Every serialized member carries an Order, and the
	''' XmlSerializer requires that once any member has one, all of them must. A new property
	''' therefore needs its own Order, or serialization of the type fails.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.ClinicRegisterResult"),  _
	 Serializable()>  _
	Public Class ClinicRegisterResult
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private clinicNoField As String

		''' <summary>
		''' The five obligate fields are reserved spare values. They keep their place in the
		''' sequence even when empty, so later fields keep their order.
		''' </summary>
		Private obligateOneField As String

		Private obligateTwoField As String

		Private obligateThreeField As String

		Private obligateFourField As String

		Private obligateFiveField As String

		''' <summary>
		''' Order fixes where each element appears in the XML sequence. Renumbering or swapping
		''' values changes the element order on the wire, so it no longer matches what the service
		''' sends.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property clinicNo() As String
			Get
				Return Me.clinicNoField
			End Get
			Set
				Me.clinicNoField = value
				' The event is raised after the field is assigned, so a handler that reads the
				' property sees the new value. It also fires when the new value equals the old
				' one.
				Me.RaisePropertyChanged("clinicNo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property obligateOne() As String
			Get
				Return Me.obligateOneField
			End Get
			Set
				Me.obligateOneField = value
				Me.RaisePropertyChanged("obligateOne")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property obligateTwo() As String
			Get
				Return Me.obligateTwoField
			End Get
			Set
				Me.obligateTwoField = value
				Me.RaisePropertyChanged("obligateTwo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
		Public Property obligateThree() As String
			Get
				Return Me.obligateThreeField
			End Get
			Set
				Me.obligateThreeField = value
				Me.RaisePropertyChanged("obligateThree")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property obligateFour() As String
			Get
				Return Me.obligateFourField
			End Get
			Set
				Me.obligateFourField = value
				Me.RaisePropertyChanged("obligateFour")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property obligateFive() As String
			Get
				Return Me.obligateFiveField
			End Get
			Set
				Me.obligateFiveField = value
				Me.RaisePropertyChanged("obligateFive")
			End Set
		End Property

		''' <summary>
		''' This is the single event that INotifyPropertyChanged requires. Binding code subscribes
		''' to it to refresh any screen showing this record.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Each record raises its own event, because an event can only be raised from inside the
		''' class that declares it.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			' RaiseEvent does nothing when no handler is attached, so records built by the
			' serializer work without listeners. The name passed in must match the property name
			' exactly, or bound screens will miss the change.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' One disease linked to a treatment mode. It is the item type of
	''' treatmentModeResult.diseaseList, and its members are numbered from zero in the same way.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.treatmentDiseaseResult"),  _
	 Serializable()>  _
	Public Class treatmentDiseaseResult
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private treatCodeField As String

		Private diseaseCodeField As String

		Private diseaseNameField As String

		Private obligateOneField As String

		Private obligateTwoField As String

		Private obligateThreeField As String

		Private obligateFourField As String

		Private obligateFiveField As String

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property treatCode() As String
			Get
				Return Me.treatCodeField
			End Get
			Set
				Me.treatCodeField = value
				Me.RaisePropertyChanged("treatCode")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property diseaseCode() As String
			Get
				Return Me.diseaseCodeField
			End Get
			Set
				Me.diseaseCodeField = value
				Me.RaisePropertyChanged("diseaseCode")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property diseaseName() As String
			Get
				Return Me.diseaseNameField
			End Get
			Set
				Me.diseaseNameField = value
				Me.RaisePropertyChanged("diseaseName")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
		Public Property obligateOne() As String
			Get
				Return Me.obligateOneField
			End Get
			Set
				Me.obligateOneField = value
				Me.RaisePropertyChanged("obligateOne")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property obligateTwo() As String
			Get
				Return Me.obligateTwoField
			End Get
			Set
				Me.obligateTwoField = value
				Me.RaisePropertyChanged("obligateTwo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property obligateThree() As String
			Get
				Return Me.obligateThreeField
			End Get
			Set
				Me.obligateThreeField = value
				Me.RaisePropertyChanged("obligateThree")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
		Public Property obligateFour() As String
			Get
				Return Me.obligateFourField
			End Get
			Set
				Me.obligateFourField = value
				Me.RaisePropertyChanged("obligateFour")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
		Public Property obligateFive() As String
			Get
				Return Me.obligateFiveField
			End Get
			Set
				Me.obligateFiveField = value
				Me.RaisePropertyChanged("obligateFive")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' One treatment mode. It nests its linked diseases as an array, so reading one record can
	''' build many treatmentDiseaseResult objects.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.treatmentModeResult"),  _
	 Serializable()>  _
	Public Class treatmentModeResult
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private codeField As String

		Private nameField As String

		Private isDiseaseAppointedField As String

		''' <summary>
		''' The field holds whatever array was last assigned, not a copy.
		''' </summary>
		Private diseaseListField() As treatmentDiseaseResult

		Private remarkField As String

		Private otherField As String

		Private obligateOneField As String

		Private obligateTwoField As String

		Private obligateThreeField As String

		Private obligateFourField As String

		Private obligateFiveField As String

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property code() As String
			Get
				Return Me.codeField
			End Get
			Set
				Me.codeField = value
				Me.RaisePropertyChanged("code")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property name() As String
			Get
				Return Me.nameField
			End Get
			Set
				Me.nameField = value
				Me.RaisePropertyChanged("name")
			End Set
		End Property

		''' <summary>
		''' The value is text, not a Boolean. Callers compare strings, and a missing element leaves
		''' it Nothing.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property isDiseaseAppointed() As String
			Get
				Return Me.isDiseaseAppointedField
			End Get
			Set
				Me.isDiseaseAppointedField = value
				Me.RaisePropertyChanged("isDiseaseAppointed")
			End Set
		End Property

		''' <summary>
		''' The array is wrapped in a diseaseList element. Each item is written as an element named
		''' list, in a namespace of its own rather than the namespace of the treatmentDiseaseResult
		''' type. If the service renames either, the items are not read.
		''' </summary>
		<XmlArray(Order:=3),  _
		 XmlArrayItem("list", [Namespace]:="http://com.gartalor.cmis.webservice.dto.treatmentDiseaseList")>  _
		Public Property diseaseList() As treatmentDiseaseResult()
			Get
				' If the diseaseList element is absent, this stays Nothing rather than becoming an
				' empty array, so check for Nothing before looping.
				Return Me.diseaseListField
			End Get
			Set
				' Only replacing the whole array raises the event. Changing an item inside the
				' array, or one of that item's properties, does not notify listeners of this
				' record.
				Me.diseaseListField = value
				Me.RaisePropertyChanged("diseaseList")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property remark() As String
			Get
				Return Me.remarkField
			End Get
			Set
				Me.remarkField = value
				Me.RaisePropertyChanged("remark")
			End Set
		End Property

		''' <summary>
		''' other and remark are free text placed before the spare fields. Their Order values 4 and
		''' 5 must stay below 6 so the obligate fields stay last.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property other() As String
			Get
				Return Me.otherField
			End Get
			Set
				Me.otherField = value
				Me.RaisePropertyChanged("other")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
		Public Property obligateOne() As String
			Get
				Return Me.obligateOneField
			End Get
			Set
				Me.obligateOneField = value
				Me.RaisePropertyChanged("obligateOne")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
		Public Property obligateTwo() As String
			Get
				Return Me.obligateTwoField
			End Get
			Set
				Me.obligateTwoField = value
				Me.RaisePropertyChanged("obligateTwo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
		Public Property obligateThree() As String
			Get
				Return Me.obligateThreeField
			End Get
			Set
				Me.obligateThreeField = value
				Me.RaisePropertyChanged("obligateThree")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
		Public Property obligateFour() As String
			Get
				Return Me.obligateFourField
			End Get
			Set
				Me.obligateFourField = value
				Me.RaisePropertyChanged("obligateFour")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
		Public Property obligateFive() As String
			Get
				Return Me.obligateFiveField
			End Get
			Set
				Me.obligateFiveField = value
				Me.RaisePropertyChanged("obligateFive")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' One reimbursement type. Its members follow the same zero-based Order numbering as the other
	''' records, with the spare fields last.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://com.gartalor.cmis.webservice.dto.redeemTypeDownLoadResult"),  _
	 Serializable()>  _
	Public Class redeemTypeDownLoadResult
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private codeField As String

		Private nameField As String

		Private otherParamField As String

		Private commentField As String

		Private accountTypeField As String

		Private isRedemImmediateField As String

		Private obligateOneField As String

		Private obligateTwoField As String

		Private obligateThreeField As String

		Private obligateFourField As String

		Private obligateFiveField As String

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property code() As String
			Get
				Return Me.codeField
			End Get
			Set
				Me.codeField = value
				Me.RaisePropertyChanged("code")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property name() As String
			Get
				Return Me.nameField
			End Get
			Set
				Me.nameField = value
				Me.RaisePropertyChanged("name")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property otherParam() As String
			Get
				Return Me.otherParamField
			End Get
			Set
				Me.otherParamField = value
				Me.RaisePropertyChanged("otherParam")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
		Public Property comment() As String
			Get
				Return Me.commentField
			End Get
			Set
				Me.commentField = value
				Me.RaisePropertyChanged("comment")
			End Set
		End Property

		''' <summary>
		''' accountType is kept as a string even when it holds a code, so leading zeros or letters
		''' survive the round trip.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property accountType() As String
			Get
				Return Me.accountTypeField
			End Get
			Set
				Me.accountTypeField = value
				Me.RaisePropertyChanged("accountType")
			End Set
		End Property

		''' <summary>
		''' The value is text like the other flags. Its meaning comes from the service, so match it
		''' as a string.
		''' </summary>
		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property isRedemImmediate() As String
			Get
				Return Me.isRedemImmediateField
			End Get
			Set
				Me.isRedemImmediateField = value
				Me.RaisePropertyChanged("isRedemImmediate")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
		Public Property obligateOne() As String
			Get
				Return Me.obligateOneField
			End Get
			Set
				Me.obligateOneField = value
				Me.RaisePropertyChanged("obligateOne")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
		Public Property obligateTwo() As String
			Get
				Return Me.obligateTwoField
			End Get
			Set
				Me.obligateTwoField = value
				Me.RaisePropertyChanged("obligateTwo")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
		Public Property obligateThree() As String
			Get
				Return Me.obligateThreeField
			End Get
			Set
				Me.obligateThreeField = value
				Me.RaisePropertyChanged("obligateThree")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
		Public Property obligateFour() As String
			Get
				Return Me.obligateFourField
			End Get
			Set
				Me.obligateFourField = value
				Me.RaisePropertyChanged("obligateFour")
			End Set
		End Property

		<XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
		Public Property obligateFive() As String
			Get
				Return Me.obligateFiveField
			End Get
			Set
				Me.obligateFiveField = value
				Me.RaisePropertyChanged("obligateFive")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

End Namespace
