/*
 * Validation attribute that accepts null, or any value whose text length lies between
 * MinimumLength and MaximumLength inclusive. The bounds are checked for consistency only when
 * IsValid or FormatErrorMessage runs. With a nonzero minimum and no custom message, the error text
 * switches to a format that includes the minimum.
 */
namespace System.ComponentModel.DataAnnotations {
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Globalization;
    using System.Web.Resources;

    /// <summary>
    /// The <see cref="StringLengthAttribute"/> class specifies that a string has a maximum length.
    /// </summary>
    [AttributeUsage(AttributeTargets.Property | AttributeTargets.Field | AttributeTargets.Parameter, AllowMultiple = false)]
    public class StringLengthAttribute : ValidationAttribute {
        /// <summary>
        /// Passed to the base constructor as a function, so the resource text is read only when a
        /// message is needed.
        /// </summary>
        private static Func<string> _defaultErrorMessageFunc = () => _Resource.StringLengthAttribute_ValidationError;

        public int MaximumLength {
            get;
            private set;
        }

        /// <summary>
        /// Defaults to 0, which sets no lower bound and keeps the maximum-only message.
        /// </summary>
        public int MinimumLength { get; set; }

        public StringLengthAttribute(int maximumLength)
            : base(_defaultErrorMessageFunc) {
            MaximumLength = maximumLength;
        }

        #region ValidationAttribute overrides

        /// <summary>
        /// Override of <see cref="ValidationAttribute.IsValid(object)"/>
        /// </summary>
        /// <remarks>
        /// This override performs the main validation work for this attribute class.
        /// Null strings are acceptable, we assume the <see cref="RequiredAttribute"/> would be used in combination with this attribute when strings are required.
        /// </remarks>
        [SuppressMessage("Microsoft.Usage", "CA2214:DoNotCallOverridableMethodsInConstructors", Justification = "Overrides still need to obey design contracts")]
        public override bool IsValid(object value) {
            // Bounds are checked here rather than in the constructor because MinimumLength can be
            // set after construction, as a named attribute argument.
            EnsureLegalLengths();

            // Non-string values are measured by their ToString text; for example, the integer
            // 12345 has length 5.
            int length = value == null ? 0 : value.ToString().Length;

            return value == null || (length >= MinimumLength && length <= MaximumLength);
        }

        public override string FormatErrorMessage(string name) {
            EnsureLegalLengths();

            bool useMinimumLengthFormat = MinimumLength != 0 && ErrorMessage == null && ErrorMessageResourceName == null;

            string format = useMinimumLengthFormat ? _Resource.StringLengthAttribute_ValidationErrorIncludingMinimum : ErrorMessageString;

            // The format receives the name as {0}, the maximum as {1} and the minimum as {2}, so
            // either format can use the bounds it shows.
            return String.Format(CultureInfo.CurrentCulture, format, name, MaximumLength, MinimumLength);
        }

        [SuppressMessage("Microsoft.Design", "CA1065:DoNotRaiseExceptionsInUnexpectedLocations", Justification = "It's the only way to ensure that we'll raise an exception later on during validation.")]
        private void EnsureLegalLengths() {
            // A negative maximum throws InvalidOperationException on every validation or message
            // call. So does a minimum above the maximum, such as MaximumLength 5 with
            // MinimumLength 10.
            if (MaximumLength < 0) {
                throw new InvalidOperationException(_Resource.StringLengthAttribute_InvalidMaxLength);
            }
            if (MaximumLength < MinimumLength) {
                throw new InvalidOperationException(String.Format(_Resource.RangeAttribute_MinGreaterThanMax, MaximumLength, MinimumLength));
            }
        }
        #endregion
    }
}
