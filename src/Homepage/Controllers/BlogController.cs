/*
 * Exposes the blog repository over HTTP under api/blog/{action}. Each action awaits or calls one
 * repository method and wraps the result in a 200 response. The controller holds no state of its
 * own beyond the injected repository.
 */
using HomePage.Models;
using HomePage.Repositories;
using Microsoft.AspNetCore.Http.HttpResults;
using Microsoft.AspNetCore.Mvc;

namespace HomePage.Controllers
{
    [Route("api/[controller]/[action]")]
    [ApiController]
    public class BlogController : ControllerBase
    {
        private readonly IBlogRepository _IBlogRepository;

        public BlogController(IBlogRepository iblogrepository)
        {
            _IBlogRepository = iblogrepository;
        }

        [HttpGet]
        public async Task<ActionResult> BlogIndex()
        {
            // Returns whatever list the repository yields, wrapped in Ok.
            var Blog = await _IBlogRepository.BlogIndex();
            return Ok(Blog);
        }

        [HttpGet("{id}")]
        public async Task<ActionResult> BlogDetails(int id)
        {
            // When the repository returns null for an unknown id, the action still answers through
            // Ok rather than NotFound.
            var Blog = await _IBlogRepository.BlogDetails(id);
            return Ok(Blog);
        }

        [HttpPost]
        public ActionResult BlogCreate(Blog _Blog)
        {
            // With [ApiController], an invalid model is normally answered with a 400 before this
            // body runs. The repository is called only when validation passed, and the action then
            // returns the posted blog unchanged.
            if (ModelState.IsValid)
            {
                // BlogCreate is void, so nothing is awaited, and its outcome is not reflected in
                // the response.
                _IBlogRepository.BlogCreate(_Blog);
            }
            return Ok(_Blog);
        }

        [HttpGet]
        public async Task<ActionResult> GetNextBlogId()
        {
            string blogId = await _IBlogRepository.GetNextBlogId();
            return Ok(blogId);
        }

        [HttpGet("{password}")]
        public async Task<ActionResult> IsCorrectPassword(string password)
        {
            // The password travels as a route segment. The repository's string answer is passed
            // back as-is in the body.
            string passwordMatch = await _IBlogRepository.IsCorrectPassword(password);
            return Ok(passwordMatch);
        }
    }
}
