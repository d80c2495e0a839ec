/*
 * Handles the blog create form: a submit checks the password, then the chosen image. Only when
 * both pass does it store the image as wwwroot/blogimages/<next id>.png, save the post through the
 * blog service and return to /blogindex. A failed check sets errorMessage instead, and the form
 * stays. The stored name must match what the details page puts after /blogimages/.
 */
using HomePage.Models;
using HomePage.Services;
using Microsoft.AspNetCore.Components;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public partial class BlogCreateUpload
    {
        [Inject]
        private IBlogService _IBlogService { get; set; }

        [Inject]
        private NavigationManager NavManager { get; set; }

        [Inject]
        private ISnackbar _ISnackbar { get; set; }

        [Inject]
        private IDialogService MudDialogService { get; set; }

        public Blog _Blog = new Blog();

        public string maxBlogId { get; set; } = string.Empty;

        public string errorMessage = string.Empty;

        public Microsoft.AspNetCore.Components.Forms.IBrowserFile uploadedFile;

        public async Task BlogCreatePage()
        {
            errorMessage = string.Empty;

            var passwordMatch = await _IBlogService.IsCorrectPassword(_Blog.Password);

            // 2097152 bytes is 2 × 1024 × 1024, the 2 MB of the message; passing it to
            // OpenReadStream makes the stream itself refuse anything longer too.
            int maxfilesize = 2097152;

            // The service's answer may keep its JSON quotes, so both Y and "Y" count as a match;
            // any other answer is a wrong password.
            if (passwordMatch.Replace("\"", "") != "Y")
            {
                errorMessage = "Invalid password";
            }
            else if (uploadedFile is null)
            {
                errorMessage = "Please select an image file";
            }
            else if (uploadedFile.Size > maxfilesize)
            {
                errorMessage = "File size must be up to 2 MB";
            }
            else
            {
                // The id is fetched only after every check passes and names both the file and
                // BlogId, so an id of 7 gives 7.png.
                maxBlogId = await _IBlogService.GetNextBlogId();

                var stream = uploadedFile.OpenReadStream(maxfilesize);
                var imageFolder = System.IO.Path.Combine(System.Environment.CurrentDirectory, "wwwroot", "blogimages");
                var path = System.IO.Path.GetFullPath(imageFolder);
                var FullPath = System.IO.Path.Combine(path, maxBlogId + ".png");
                if (System.IO.File.Exists(FullPath))
                {
                    System.IO.File.Delete(FullPath);
                }

                System.IO.Directory.CreateDirectory(imageFolder);
                using (FileStream fs = System.IO.File.Create(FullPath))
                {
                    await stream.CopyToAsync(fs);
                }
                stream.Close();

                _Blog.Image = maxBlogId + ".png";
                _Blog.BlogId = maxBlogId;
                await _IBlogService.BlogCreate(_Blog);

                NavManager.NavigateTo("/blogindex", false);
            }
        }

        public void Cancel()
        {
            NavManager.NavigateTo("/blogindex", false);
        }
    }
}
