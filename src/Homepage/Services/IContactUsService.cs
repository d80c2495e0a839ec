/*
 * Declares the contact calls that ContactUsService implements: sending an email and validating the
 * email OTP.
 */
using HomePage.Models;

namespace HomePage.Services
{
    public interface IContactUsService
    {
        /// <summary>
        /// A null result is possible when the response holds no object.
        /// </summary>
        Task<ReceiverEmail?> SendContactUsEmail (ReceiverEmail _ReceiverEmail);
        Task<HttpResponseMessage> ValidateEmailOtp(ContactUs _ContactUs);
    }
}
