/*
 * Wraps a validation failure as an exception that carries the result, the failing attribute and
 * the checked value. The result is either supplied by the first constructor or built lazily from
 * Message on first read and cached. Constructors without an attribute parameter leave
 * ValidationAttribute and Value null.
 */
using System.Runtime.Serialization;

namespace System.ComponentModel.DataAnnotations
{
    [Serializable]
    public class ValidationException : Exception
    {
        public ValidationAttribute ValidationAttribute { get; private set; }

        private ValidationResult _validationResult;

        public ValidationResult ValidationResult
        {
            get
            {
                // For example, new ValidationException("bad") yields a result whose ErrorMessage
                // is "bad", and later reads return that same instance.
                if (_validationResult == null)
                {
                    _validationResult = new ValidationResult(Message);
                }

                return _validationResult;
            }
        }

        public object Value { get; private set; }

        /// <summary>
        /// Constructor.
        /// </summary>
        /// <param name="validationResult">Information about validation results from <see cref="ValidationAttribute"/>.</param>
        /// <param name="validatingAttribute">Validation attribute that caused this exception.</param>
        /// <param name="value">Validated value.</param>
        public ValidationException(ValidationResult validationResult, ValidationAttribute validatingAttribute, object value) : this(validationResult.ErrorMessage, validatingAttribute, value)
        {
            // The chained constructor has already set Message from the result's ErrorMessage, so
            // validationResult must not be null; storing it here makes the getter return it
            // unchanged.
            _validationResult = validationResult;
        }

        /// <summary>
        /// Constructor.
        /// </summary>
        /// <param name="errorMessage">The validation error message.</param>
        public ValidationException(string errorMessage, ValidationAttribute validatingAttribute, object value) : base(errorMessage)
        {
            Value = value;

            ValidationAttribute = validatingAttribute;
        }

        public ValidationException()
        {
        }

        public ValidationException(string message)
            : base(message)
        {
        }

        public ValidationException(string message, Exception innerException)
            : base(message, innerException)
        {
        }

        /// <summary>
        /// Only the base Exception data is restored, so the attribute and value stay null and the
        /// result is rebuilt from Message.
        /// </summary>
        protected ValidationException(SerializationInfo info, StreamingContext context)
            : base(info, context)
        {
        }
    }
}
