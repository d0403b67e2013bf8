/*
 * Implements a required-value rule. A value fails when it is null, or when it is a string whose
 * trimmed length is zero, unless AllowEmptyStrings is set; any other non-null value passes. The
 * error text comes from _Resource.RequiredAttribute_ValidationError.
 */
namespace System.ComponentModel.DataAnnotations
{
    using System;

    /// <summary>
    /// Validates that a value is not null or contains only whitespace.
    /// </summary>
    [AttributeUsage(AttributeTargets.Property | AttributeTargets.Field | AttributeTargets.Parameter, AllowMultiple = false)]
    public class RequiredAttribute : ValidationAttribute
    {
        /// <summary>
        /// Initializes a new instance of the <see cref="RequiredAttribute"/> class. 
        /// </summary>
        public RequiredAttribute()
            : base(() =>_Resource.RequiredAttribute_ValidationError)
        {
        }

        /// <summary>
        /// Gets or sets a flag indicating whether an empty string is allowed.
        /// </summary>
        public bool AllowEmptyStrings { get; set; } 

        /// <summary>
        /// Checks that the value of the required data field is not empty.
        /// </summary>
        public override bool IsValid(object value)
        {
            if (value == null)
            {
                return false;
            }

            string str = value as string;
            // Non-string values pass once they are non-null. For strings, AllowEmptyStrings skips
            // the blank check; otherwise Trim removes surrounding whitespace, so "  " fails and "
            // a " passes.
            return str == null || this.AllowEmptyStrings || (str.Trim().Length != 0);
        }
    }
}
