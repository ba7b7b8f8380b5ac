/* Stand-in for hhctrl.ocx, the Windows HTML Help viewer: HtmlHelpA shows no help, it writes one
   line to standard error naming the help file, the command and, where data is not 0, the topic. */
#include <stdio.h>

int HtmlHelpA(int hwndCaller, const char *file, int command, const char *data)
{
	if (data)
		fprintf(stderr, "HTML Help: %s, command %d, topic %s\n", file, command, data);
	else
		fprintf(stderr, "HTML Help: %s, command %d\n", file, command);
	return 1;
}
