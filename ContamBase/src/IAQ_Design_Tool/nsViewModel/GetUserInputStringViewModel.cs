/*
 * Holds a prompt and the user's typed reply for binding, and raises a change notification on every
 * set. Validation reports an error only for the reply, and only when it is null or empty.
 */
using ContamBase.nsViewModel;

namespace IAQ_Design_Tool.nsViewModel
{
	public class GetUserInputStringViewModel : ValidatedViewModel
	{
		private string userPromptString;
		private string userResponseString;


		public GetUserInputStringViewModel(string UserPrompt)
		{
			this.UserPromptString = UserPrompt;
		}

		public string UserPromptString
		{
			get
			{
				return userPromptString;
			}
			set
			{
				userPromptString = value;
				OnPropertyChanged("UserPromptString");
			}
		}

		public string UserResponseString
		{
			get
			{
				return userResponseString;
			}
			set
			{
				userResponseString = value;
				OnPropertyChanged("UserResponseString");
			}
		}

		protected override string ValidateProperty(string PropertyName)
		{
			if (PropertyName == "UserResponseString")
			{
				// Whitespace-only text has a nonzero length, so it passes. Every property other
				// than the reply validates as null.
				if (UserResponseString == null || UserResponseString.Length == 0)
				{
					return "There must be a value given.";
				}
			}

			return null;
		}
	}
}
