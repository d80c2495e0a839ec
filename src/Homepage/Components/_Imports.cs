/*
 * Declares a component that renders nothing; creating it still resolves its three injected
 * services, so they must be registered.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components
{
    public class _Imports : ComponentBase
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
