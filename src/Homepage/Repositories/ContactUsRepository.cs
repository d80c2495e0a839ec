using HomePage.Models;

namespace HomePage.Repositories
{
    public class ContactUsRepository : IContactUsRepository
    {
        public ContactUs ContactUsCreate(ContactUs _ContactUs)
        {
            var  inserted = _ContactUs;
            return inserted;
        }
    }
}
