/*
 * Stand-in for the mail client's Simple MAPI library (MAPI32.DLL): MAPISendMail takes the
 * message it is handed and writes its subject and attachment paths to a file in the outbox
 * folder named by the setting MAPI_OUTBOX (an environment variable), then answers success.
 * The program's configuration maps MAPI32.DLL to this library.
 */
#include <stdio.h>
#include <stdlib.h>
#include <time.h>
#include <unistd.h>

#define SUCCESS_SUCCESS 0
#define MAPI_E_FAILURE 2

typedef struct {
	unsigned int ulReserved;
	unsigned int flFlags;
	unsigned int nPosition;
	char *lpszPathName;
	char *lpszFileName;
	void *lpFileType;
} MapiFileDesc;

typedef struct {
	unsigned int ulReserved;
	char *lpszSubject;
	char *lpszNoteText;
	char *lpszMessageType;
	char *lpszDateReceived;
	char *lpszConversationID;
	unsigned int flFlags;
	void *lpOriginator;
	unsigned int nRecipCount;
	void *lpRecips;
	unsigned int nFileCount;
	MapiFileDesc *lpFiles;
} MapiMessage;

unsigned int MAPISendMail(void *session, void *uiParam, MapiMessage *message, unsigned int flags,
		unsigned int reserved) {
	static unsigned int sent;
	const char *outbox = getenv("MAPI_OUTBOX");
	char path[4096];
	FILE *file;
	unsigned int i;

	if (outbox == NULL || message == NULL)
		return MAPI_E_FAILURE;
	snprintf(path, sizeof path, "%s/%ld-%d-%u.txt", outbox, (long)time(NULL), (int)getpid(), sent++);
	file = fopen(path, "w");
	if (file == NULL)
		return MAPI_E_FAILURE;
	fprintf(file, "Subject: %s\n", message->lpszSubject ? message->lpszSubject : "");
	for (i = 0; i < message->nFileCount; i++)
		fprintf(file, "Attachment: %s\n", message->lpFiles[i].lpszPathName);
	fclose(file);
	return SUCCESS_SUCCESS;
}
