/*
 * Client-side wrapper that posts contact data to the email and OTP endpoints through the named
 * "ApiClient" HTTP client, created once per service instance.
 */
using HomePage.Models;
using HomePage.Utilities;
using Microsoft.AspNetCore.Components;
using System.Net.Http.Headers;

namespace HomePage.Services
{
    public class ContactUsService : IContactUsService
    {
        private readonly IHttpClientFactory _IHttpClientFactory;
        private readonly HttpClient _HttpClient;

        public ContactUsService(IHttpClientFactory httpClientfactory)
        {
            _IHttpClientFactory = httpClientfactory;
            _HttpClient = _IHttpClientFactory.CreateClient("ApiClient");
        }

        public async Task<ReceiverEmail?> SendContactUsEmail (ReceiverEmail _ReceiverEmail)
        {
            // Posts to EmailController.SendEmail. In the returned object, msgcode 1 means sent and
            // 2 means SMTP is not configured.
            ReceiverEmail? ReceiverEmailResult = await _HttpClient.PostJsonAsync<ReceiverEmail>($"api/email", _ReceiverEmail);
            return ReceiverEmailResult;
        }

        public async Task<HttpResponseMessage> ValidateEmailOtp(ContactUs _ContactUs)
        {
            // Returns the raw response so the caller can read the status. A 200 means the OTP was
            // accepted, and a 400 body holds the ModelState errors keyed by UserEmailOtpCode.
            var response = await _HttpClient.PostAsJsonAsync($"api/contactus/validateemailotp", _ContactUs);
            return response;
        }

    }
}
