/*
 * Sends an HTML email through SMTP for requests coming from the local machine. The SMTP settings
 * are read once per controller instance from the EmailOptions configuration section. The posted
 * ReceiverEmail is returned with msgcode set to 1 after a successful send, or 2 when no settings
 * were found.
 */
using HomePage.Models;
using Microsoft.AspNetCore.Http;
using Microsoft.AspNetCore.Mvc;
using System.Net;
using System.Net.Mail;

namespace HomePage.Controllers
{
    [Route("api/[controller]")]
    [ApiController]
    public class EmailController : ControllerBase
    {
        private readonly Email _senderInfo;

        public EmailController(IConfiguration configuration)
        {
            // Get<Email>() gives null when the section is absent, which makes SendEmail skip
            // sending. Binding does not run the model's DataAnnotations.
            _senderInfo = configuration.GetSection("EmailOptions").Get<Email>();
        }

        [HttpPost]
        public ActionResult SendEmail(ReceiverEmail _ReceiverEmail)
        {
            string Senderdisplayname = "Brightline Systems Co."; 
            // Only this machine may send: the site's own pages call the API through ApiBaseAddress.
            if (!IPAddress.IsLoopback(HttpContext.Connection.RemoteIpAddress!))
            {
                return StatusCode(StatusCodes.Status403Forbidden);
            }
            // Set to 2 before any work, so the response reports failure unless Send completes. If
            // Send throws, the exception leaves the action and nothing is returned.
            _ReceiverEmail.msgcode = 2;
            if (_senderInfo != null)
            {
                using SmtpClient smtpClient = new SmtpClient(_senderInfo.SmtpServerName, _senderInfo.PortName);
                // SSL is always enabled here; the Enablesslname setting is not read.
                smtpClient.EnableSsl = true;
                smtpClient.UseDefaultCredentials = false;
                smtpClient.Credentials = new NetworkCredential(_senderInfo.UserName, _senderInfo.Password);

                using MailMessage mailMessage = new MailMessage
                {
                    From = new MailAddress(_senderInfo.MailFrom, Senderdisplayname)
                };

                // Add multiple recipients if needed
                if (!string.IsNullOrEmpty(_ReceiverEmail.email1)) 
                { 
                    mailMessage.To.Add(_ReceiverEmail.email1); 
                }

                if (!string.IsNullOrEmpty(_ReceiverEmail.email2))
                {
                    mailMessage.To.Add(_ReceiverEmail.email2);
                }

                if (!string.IsNullOrEmpty(_ReceiverEmail.email3))
                {
                    mailMessage.To.Add(_ReceiverEmail.email3);
                }

                if (!string.IsNullOrEmpty(_ReceiverEmail.email4))
                {
                    string[] emailIds = _ReceiverEmail.email4.Split(';');

                    foreach (var emailId in emailIds)
                    {
                        if (emailId.Length > 0)
                        {
                            mailMessage.To.Add(new MailAddress(emailId.Replace("\r\n", "")));
                        }
                    }
                }

                mailMessage.Subject = _ReceiverEmail.emailsubject;
                mailMessage.Body = _ReceiverEmail.emailmessage;
                // The body is sent as HTML, so emailmessage must already be markup.
                mailMessage.IsBodyHtml = true;

                smtpClient.Send(mailMessage);
                _ReceiverEmail.msgcode = 1;

            }
            return Ok(_ReceiverEmail);
        }
    }
}
