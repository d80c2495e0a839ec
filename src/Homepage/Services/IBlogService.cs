/*
 * Declares the blog calls that BlogService makes against the API for the site's pages.
 */
using HomePage.Models;

namespace HomePage.Services
{
    public interface IBlogService
    {
        Task<IEnumerable<Blog>> BlogIndex();

        /// <summary>
        /// BlogService returns a new Blog instead of null here.
        /// </summary>
        Task<Blog> BlogDetails(int id);
        Task<Blog?> BlogCreate(Blog _Blog);
        Task<string> GetNextBlogId();
        Task<string> IsCorrectPassword(string password);
    }
}
