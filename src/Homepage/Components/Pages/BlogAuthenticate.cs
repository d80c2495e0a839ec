/*
 * Declares a component whose BuildRenderTree adds nothing, so it renders no output; its three
 * injected services must still be registered for it to be created.
 */
using HomePage.Utilities;
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public class BlogAuthenticate : ComponentBase
    {
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
        }

        [Inject]
        private NavigationManager NavManager { get; set; }

        [Inject]
        private ISnackbar _ISnackbar { get; set; }

        [Inject]
        private IDialogService MudDialogService { get; set; }
    }
}
