/*
 * Holds Italian validation and configuration messages as static string fields of _Resource, which
 * are read directly by field name, as RequiredAttribute does for its error text. Most are
 * composite format strings whose numbered placeholders are filled by string.Format in argument
 * order, so the meaning of each argument depends on its position. A few messages have no
 * placeholders and are used exactly as written. The fields are neither const nor readonly, so any
 * code in the assembly can reassign them at run time.
 */
namespace System.ComponentModel.DataAnnotations {
    using System.Diagnostics.CodeAnalysis;
    using System.Reflection;

    /// <summary>
    /// Every member that carries data is static, and each field is initialised from its literal;
    /// the public constructor does nothing.
    /// </summary>
    internal class _Resource
    {
        /// <summary>
        /// {0} is the service type that is already in the container.
        /// </summary>
        internal static string ValidationContextServiceContainer_ItemAlreadyExists = "Servizio di tipo '{0}' già esistente nel contenitore.";
        /// <summary>
        /// {0} is the type and {1} the member name; the text says a MethodInfo must be supplied.
        /// </summary>
        internal static string ValidationContext_Must_Be_Method = "ValidationContext per il tipo '{0}', nome membro '{1}', deve specificare MethodInfo.";
        internal static string CompareAttribute_UnknownProperty = "Impossibile trovare una proprietà denominata {0}.";
        /// <summary>
        /// Four placeholders: {0} is the value's type, {1} the expected type, and {2} and {3} are
        /// printed joined by a dot as the method reference.
        /// </summary>
        internal static string CustomValidationAttribute_Type_Conversion_Failed = "Impossibile convertire il valore di tipo '{0}' in '{1}' come previsto dal metodo {2}.{3}.";

        public _Resource()
        {
        }


        /// <summary>
        /// The maximum comes first as {0} and the minimum second as {1}.
        /// </summary>
        internal static string RangeAttribute_MinGreaterThanMax = "Il valore massimo '{0}' deve essere maggiore o uguale al valore minimo '{1}'.";

        internal static string CustomValidationAttribute_Type_Must_Be_Public = "Il tipo di convalida personalizzato '{0}' deve essere pubblico.";

        /// <summary>
        /// {0} is the field name, and {1} and {2} are the bounds in the order they are printed.
        /// </summary>
        internal static string RangeAttribute_ValidationError = "Il campo {0} deve essere compreso tra {1} e {2}.";

        /// <summary>
        /// {0} is the argument name; one message covers null, empty and whitespace-only values.
        /// </summary>
        internal static string ArgumentIsNullOrWhitespace = "L'argomento '{0}' non può essere null, vuoto o contenere solo spazi.";

        internal static string RegularExpressionAttribute_Empty_Pattern = "Il criterio deve essere impostato su un'espressione regolare valida.";

        internal static string CreditCardAttribute_Invalid = "Il campo {0} non è un numero di carta di credito valido.";

        /// <summary>
        /// {0} is the parameter's position and {1} its value, printed in quotes.
        /// </summary>
        internal static string UIHintImplementation_ControlParameterKeyIsNotAString = "Il parametro della chiave nella posizione {0} con valore '{1}' non è una stringa. Ogni parametro di controllo della chiave deve essere una stringa.";

        internal static string StringLengthAttribute_ValidationError = "Il campo {0} deve essere una stringa con una lunghezza massima di {1}.";

        /// <summary>
        /// Three placeholders: {0} is the property, {1} the type and {2} the name of the static
        /// string property that was expected.
        /// </summary>
        internal static string LocalizableString_LocalizationFailed = "Impossibile recuperare la proprietà '{0}' perché la localizzazione ha avuto esito negativo. Il tipo '{1}' non è pubblico o non contiene una proprietà di tipo stringa statica pubblica con il nome '{2}'.";

        /// <summary>
        /// The text prints the minimum before the maximum, but the minimum is {2} and the maximum
        /// is {1}, so callers must pass the maximum first.
        /// </summary>
        internal static string StringLengthAttribute_ValidationErrorIncludingMinimum = "Il campo {0} deve essere una stringa con lunghezza minima {2} e lunghezza massima {1}.";

        internal static string AttributeStore_Unknown_Method = "Il tipo '{0}' non contiene un metodo pubblico denominato '{1}'.";

        internal static string CustomValidationAttribute_Method_Required = "CustomValidationAttribute.Method non specificato.";

        internal static string AttributeStore_Unknown_Property = "Il tipo '{0}' non contiene una proprietà pubblica denominata '{1}'.";

        /// <summary>
        /// {1} is the length limit and is printed in quotes; the text accepts either a string or an
        /// array.
        /// </summary>
        internal static string MaxLengthAttribute_ValidationError = "Il campo {0} deve essere di tipo stringa o matrice con una lunghezza massima di '{1}'.";

        internal static string Validator_Property_Value_Wrong_Type = "Il valore per la proprietà '{0}' deve essere di tipo '{1}'.";

        internal static string CustomValidationAttribute_Method_Not_Found = "Il metodo CustomValidationAttribute '{0}' non esiste nel tipo '{1}' oppure non è pubblico e statico.";

        internal static string PhoneAttribute_Invalid = "Il campo {0} non è un numero di telefono valido.";

        /// <summary>
        /// Takes only the field name; the accepted schemes are fixed in the text.
        /// </summary>
        internal static string UrlAttribute_Invalid = "Il campo {0} non è un http, https o un URL ftp completo.";

        internal static string ValidationAttribute_ValidationError = "Il campo {0} non è valido.";

        internal static string EnumDataTypeAttribute_TypeNeedsToBeAnEnum = "Il tipo '{0}' deve rappresentare un tipo di enumerazione.";

        internal static string RangeAttribute_ArbitraryTypeNotIComparable = "Il tipo {0} deve implementare {1}.";

        /// <summary>
        /// {1} is placed after the colon as the list of allowed extensions.
        /// </summary>
        internal static string FileExtensionsAttribute_Invalid = "Il campo {0} accetta solo file con le seguenti estensioni: {1}";

        /// <summary>
        /// Fixed text with no placeholders.
        /// </summary>
        internal static string ValidationAttribute_NeedBothResourceTypeAndResourceName = "È necessario impostare ErrorMessageResourceType e ErrorMessageResourceName per l'attributo.";

        internal static string Validator_InstanceMustMatchValidationContextInstance = "L'istanza fornita deve corrispondere a ObjectInstance nel ValidationContext specificato.";

        /// <summary>
        /// Same layout as MaxLengthAttribute_ValidationError, with {1} as the minimum length.
        /// </summary>
        internal static string MinLengthAttribute_ValidationError = "Il campo {0} deve essere di tipo stringa o matrice con una lunghezza minima di '{1}'.";

        internal static string MetadataTypeAttribute_TypeCannotBeNull = "MetadataClassType non può essere Null.";

        internal static string CustomValidationAttribute_ValidatorType_Required = "CustomValidationAttribute.ValidatorType non specificato.";

        internal static string RangeAttribute_Must_Set_Min_And_Max = "Devono essere impostati i valori massimo e minimo.";

        internal static string ValidationAttribute_ResourceTypeDoesNotHaveProperty = "Il tipo di risorsa '{0}' non ha una proprietà statica accessibile denominata '{1}'.";

        /// <summary>
        /// Fixed text with no placeholders; it also names the parameterless MaxLength form.
        /// </summary>
        internal static string MaxLengthAttribute_InvalidMaxLength = "MaxLengthAttribute deve presentare un valore Length maggiore di zero. Utilizzare MaxLength() senza parametri per indicare che la stringa o la matrice può avere la lunghezza massima consentita.";

        /// <summary>
        /// {0} and {1} are printed joined by a dot.
        /// </summary>
        internal static string Common_PropertyNotFound = "Impossibile trovare la proprietà {0}.{1}.";

        internal static string CustomValidationAttribute_ValidationError = "{0} non valido.";

        internal static string Common_NullOrEmpty = "Il valore non può essere null o vuoto.";

        internal static string StringLengthAttribute_InvalidMaxLength = "La lunghezza massima deve essere un numero intero non negativo.";

        internal static string RegexAttribute_ValidationError = "Il campo {0} deve corrispondere all'espressione regolare '{1}'.";

        internal static string EnumDataTypeAttribute_TypeCannotBeNull = "Il tipo specificato per EnumDataTypeAttribute non può essere Null.";

        internal static string RangeAttribute_Must_Set_Operand_Type = "OperandType deve essere impostato se per i valori minimo e massimo sono utilizzate stringhe.";

        internal static string ValidationAttribute_ResourcePropertyNotStringType = "La proprietà '{0}' nel tipo di risorsa '{1}' non è un tipo stringa.";

        /// <summary>
        /// The constructor of RequiredAttribute supplies this message; {0} is the field name.
        /// </summary>
        internal static string RequiredAttribute_ValidationError = "Il campo {0} è obbligatorio.";

        internal static string CompareAttribute_MustMatch = "'{0}' e '{1}' non corrispondono.";

        internal static string EmailAddressAttribute_Invalid = "Il campo {0} non è un indirizzo di posta elettronica valido.";

        /// <summary>
        /// {0} is the type and {1}, after the colon, is the list of unknown fields or properties.
        /// </summary>
        internal static string AssociatedMetadataTypeTypeDescriptor_MetadataTypeContainsUnknownProperties = "Il tipo di metadati associato per il tipo '{0}' contiene i campi o le proprietà sconosciute seguenti: {1}. Accertarsi che i nomi di questi membri corrispondano ai nomi delle proprietà del tipo principale.";

        internal static string CustomValidationAttribute_Method_Must_Return_ValidationResult = "Il metodo CustomValidationAttribute '{0}' nel tipo '{1}' deve restituire System.ComponentModel.DataAnnotations.ValidationResult.  Utilizzare System.ComponentModel.DataAnnotations.ValidationResult.Success per rappresentare l'esito positivo dell'operazione.";

        /// <summary>
        /// {0} is the position and {1} the repeated key value.
        /// </summary>
        internal static string UIHintImplementation_ControlParameterKeyOccursMoreThanOnce = "Il parametro della chiave nella posizione {0} con valore '{1}' è presente più di una volta.";

        internal static string UIHintImplementation_NeedEvenNumberOfControlParameters = "Il numero dei parametri di controllo deve essere pari.";

        /// <summary>
        /// {0} appears twice, first as the method name and then inside the required signature; {1}
        /// is the type.
        /// </summary>
        internal static string CustomValidationAttribute_Method_Signature = "Il metodo CustomValidationAttribute '{0}' nel tipo '{1}' deve corrispondere alla firma prevista: public stati ValidationResult {0}(object value, ValidationContext context). Il valore può essere fortemente tipizzato. Il parametro ValidationContext è facoltativo.";

        internal static string MinLengthAttribute_InvalidMinLength = "MinLengthAttribute deve presentare un valore Length uguale o maggiore di zero.";

        internal static string DataTypeAttribute_EmptyDataTypeString = "La stringa DataType personalizzata non può essere vuota o null.";

        internal static string ValidationAttribute_Cannot_Set_ErrorMessage_And_Resource = "È necessario impostare ErrorMessageString o ErrorMessageResourceName, non entrambi.";

        internal static string AttributeStore_Type_Must_Be_Public = "Il tipo '{0}' deve essere pubblico.";

        internal static string UIHintImplementation_ControlParameterKeyIsNull = "Il parametro della chiave nella posizione {0} è null. Ogni parametro di controllo della chiave deve essere una stringa.";

        internal static string DisplayAttribute_PropertyNotSet = "Proprietà {0} non impostata. Utilizzare il metodo {1} per ottenere il valore.";

        /// <summary>
        /// Fixed text with no placeholders; it names the GetValidationResult and IsValid overloads.
        /// </summary>
        internal static string ValidationAttribute_IsValid_NotImplemented = "IsValid(object value) non implementato dalla classe. Il punto di ingresso preferito è GetValidationResult() e le classi devono eseguire l'override di IsValid(object value, ValidationContext context).";
    }
}
