/*
 * Declares a single operation that takes and returns a ContactUs.
 */
using HomePage.Models;

namespace HomePage.Repositories
{
    public interface IContactUsRepository
    {
        ContactUs ContactUsCreate(ContactUs _ContactUs);
    }
}
