/*
 * Shows text in one shared popup: MessagePopup must be assigned before Show, which sets a new view
 * model as its DataContext and then shows it.
 */
using ContamBase.nsViewModel;
using System;

namespace ContamBase
{
	public class EasyDismissMessage
	{
		public static ContamBase.nsView.IView MessagePopup;

		public static void Show(string Message)
		{
			if (MessagePopup == null) { throw new Exception("Easy Dismiss Message popup not setup."); }

			EasyDismissMessageViewModel viewModel = new EasyDismissMessageViewModel(Message);

			MessagePopup.DataContext = viewModel;
			MessagePopup.Show();
		}

	}
}
