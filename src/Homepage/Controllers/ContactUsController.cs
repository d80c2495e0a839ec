/*
 * Checks a contact form's email OTP. Errors are recorded in ModelState under UserEmailOtpCode, and
 * the action returns 200 when there are none or 400 carrying the ModelState otherwise.
 */
using HomePage.Models;
using HomePage.Repositories;
using Microsoft.AspNetCore.Mvc;

namespace HomePage.Controllers
{
    [Route("api/[controller]/[action]")]
    [ApiController]
    public class ContactUsController : ControllerBase
    {
        [HttpPost]
        public ActionResult ValidateEmailOtp(ContactUs _ContactUs)
        {
            if (string.IsNullOrEmpty(_ContactUs.UserEmailOtpCode))
            {
                ModelState.AddModelError("UserEmailOtpCode", "Email OTP needs to be filled");
            }
            else if (_ContactUs.UserEmailOtpCode != _ContactUs.EmailOtpCode || DateTime.Now > _ContactUs.EmailOtpExpiry.AddMinutes(5))
            {
                ModelState.AddModelError("UserEmailOtpCode", "Email OTP is invalid or expired. Please retry.");
            }
            if (ModelState.IsValid)
            {
                return Ok();
            }
            return BadRequest(ModelState);
        }
    }

}
