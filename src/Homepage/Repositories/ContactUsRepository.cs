/*
 * Satisfies IContactUsRepository by returning the given ContactUs unchanged, persisting nothing.
 */
using HomePage.Models;

namespace HomePage.Repositories
{
    public class ContactUsRepository : IContactUsRepository
    {
        public ContactUs ContactUsCreate(ContactUs _ContactUs)
        {
            return _ContactUs;
        }
    }
}
