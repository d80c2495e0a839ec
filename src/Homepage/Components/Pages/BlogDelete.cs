/*
 * Gives this component navigation, snackbar notices and dialog services, which Blazor sets by
 * property injection before the component renders.
 */
using HomePage.Services;
using Microsoft.AspNetCore.Components;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public partial class BlogDelete
    {
        [Inject]
        private NavigationManager NavManager { get; set; }

        [Inject]
        private ISnackbar _ISnackbar { get; set; }

        [Inject]
        private IDialogService MudDialogService { get; set; }
    }
}
