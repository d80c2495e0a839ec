/*
 * Declares the blog data operations that BlogController forwards its HTTP actions to.
 */
using HomePage.Models;

namespace HomePage.Repositories
{
    public interface IBlogRepository
    {
        Task<List<Blog>> BlogIndex();

        /// <summary>
        /// Null stands for no blog with that id.
        /// </summary>
        Task<Blog?> BlogDetails(int id);
        Task<string> GetNextBlogId();
        void BlogCreate(Blog blogPost);
        Task<string> IsCorrectPassword(string password);
    }
}
