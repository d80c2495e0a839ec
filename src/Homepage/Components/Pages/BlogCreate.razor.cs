/*
 * Backs the blog creation page. On load it asks IBlogService for the next eight-digit BlogId and
 * fills in a default image name and date. On save it checks the edit password through
 * IBlogRepository, copies the trimmed form fields into a Blog and hands that to the service.
 */
using HomePage.Models;
using HomePage.Repositories;
using HomePage.Services;
using Microsoft.AspNetCore.Components;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public partial class BlogCreate
    {
        [Inject]
        private IBlogService? _BlogService { get; set; }

        [Inject]
        private IBlogRepository? _blogRepository { get; set; }

        [Inject]
        private NavigationManager? _navigationManager { get; set; }

        [Inject]
        private ISnackbar _snackbar { get; set; }

        public string? Heading { get; set; }
        public string? SubHeading { get; set; }
        public string? Image { get; set; }
        public string? Body { get; set; }
        public string? Footer { get; set; }
        public string? Password { get; set; }
        public string? BlogId { get; set; }
        public string IsCorrect { get; set; } = "N";
        public DateTime? BlogDatePicker { get; set; }
        protected override async Task OnInitializedAsync()
        {
            BlogId = await _BlogService.GetNextBlogId();
            // The image file is named after the post, e.g. "00000008.jpg".
            Image = BlogId + ".jpg";
            BlogDatePicker = DateTime.Today;
        }
        private async Task SaveBlogAsync()
        {
            _snackbar.Clear();
            IsCorrect = await _blogRepository.IsCorrectPassword(Password ?? string.Empty);
            // Anything but "Y", including the "N" returned when no password row exists, stops the
            // save with an error message.
            if (IsCorrect != "Y")
            {
                _snackbar.Add("Incorrect edit password", Severity.Error);
                return;
            }
            Blog blogPost = new Blog();
            blogPost.Heading = Heading?.Trim();
            blogPost.SubHeading = SubHeading?.Trim();
            // The date is stored as text in M/d/yyyy form, and no picked date leaves it null.
            blogPost.BlogDate = BlogDatePicker?.ToString("M/d/yyyy");
            blogPost.Image = Image?.Trim();
            blogPost.Body = Body?.Trim();
            blogPost.Footer = Footer?.Trim();
            blogPost.BlogId = BlogId;
            await _BlogService.BlogCreate(blogPost);

            // Passing true forces a full page reload, so the home page is fetched fresh rather
            // than routed inside the current circuit.
            _navigationManager.NavigateTo("/", true);
        }
        
    }
}
