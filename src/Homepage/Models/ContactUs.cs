/*
 * Carries contact form input plus the OTP values that ContactUsController.ValidateEmailOtp
 * compares.
 */
using System.ComponentModel.DataAnnotations;

namespace HomePage.Models
{
    public class ContactUs
    {
        [Required(ErrorMessage = "Please enter a name.")]
        public string Name { get; set; } = string.Empty;

        [Required(ErrorMessage = "Please enter a Email.")]
        [EmailAddress(ErrorMessage = "Please enter a valid email address.")]
        [StringLength(50, ErrorMessage = "Email can be upto 50 character only")]
        public string Email { get; set; } = string.Empty;

        /// <summary>
        /// This accepts ten digits, optionally preceded by '+' and a one-to-three-digit prefix with
        /// an optional '-' or '.'. For example, "1234567890" and "+44-1234567890" both match. An
        /// empty string is not checked by the attribute.
        /// </summary>
        [RegularExpression(@"^\+?(\d{1,3}[-.]?)?\d{10}$", ErrorMessage = "Please enter a valid phone number.")]
        public string PhoneNo { get; set; } = string.Empty;
        public string Message { get; set; } = string.Empty;

        public string UserEmailOtpCode { get; set; } = string.Empty;
        public string EmailOtpCode { get; set; } = string.Empty;
        /// <summary>
        /// Defaults to the moment of construction, and validation allows five minutes beyond this
        /// value.
        /// </summary>
        public DateTime EmailOtpExpiry { get; set; } = DateTime.Now;
    }
}
