/*
 * Holds the SMTP sender settings (Email), which EmailController binds from configuration. Also
 * holds the request and response payload (ReceiverEmail) that its SendEmail action reads and
 * returns.
 */
using System.ComponentModel.DataAnnotations;

namespace HomePage.Models
{
    /// <summary>
    /// Its annotations only take effect when something validates an instance. Binding via
    /// Get&lt;T&gt; in EmailController does not do so.
    /// </summary>
    public class Email
    {
        [Required(ErrorMessage = "Port No must be filled")]
        public int PortName { get; set; }

        [Required(ErrorMessage = "SMPT server name must be filled")]
        [StringLength(100, ErrorMessage = "SMPT server name can be upto 30 characters only.")]
        public string SmtpServerName { get; set; } = string.Empty;

        /// <summary>
        /// Not consulted by EmailController, which always enables SSL.
        /// </summary>
        public string Enablesslname { get; set; } = string.Empty;

        [Required(ErrorMessage = "Username must be filled")]
        [StringLength(30, ErrorMessage = "Username can be upto 30 characters only.")]
        public string UserName { get; set; } = string.Empty;

        [Required(ErrorMessage = "Password must be filled")]
        [StringLength(100, ErrorMessage = "Password can be upto 100 characters only.")]
        public string Password { get; set; } = string.Empty;

        [Required(ErrorMessage = "Mail From must be filled")]
        [StringLength(30, ErrorMessage = "Mail From must be less than 30 characters")]
        [RegularExpression(@"^[a-zA-Z0-9._%+-]+@[a-zA-Z0-9.-]+\.[a-zA-Z]{2,4}$", ErrorMessage = "Please enter a valid E-mail address.")]
        public string MailFrom { get; set; } = string.Empty;
    }

    public class ReceiverEmail
    {
        /// <summary>
        /// Set by SendEmail: 1 after a successful send, 2 when no SMTP settings are configured.
        /// </summary>
        public int msgcode { get; set; }
        public string email1 { get; set; } = string.Empty;
        public string email2 { get; set; } = string.Empty;
        public string email3 { get; set; } = string.Empty;
        /// <summary>
        /// This is the one recipient field that accepts a semicolon-separated list. Fields email1
        /// to email3 each take a single address.
        /// </summary>
        public string email4 { get; set; } = string.Empty;

        public string emailsubject { get; set; } = string.Empty;
        public string emailmessage { get; set; } = string.Empty;
        public string emailfilename { get; set; } = string.Empty;
        public string subfoldername { get; set; } = string.Empty;
    }
}
