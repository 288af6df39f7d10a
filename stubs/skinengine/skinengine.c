/*
 * STAND-IN for skinengine.dll, the native skin renderer that the SkinEngine component wraps.
 * The real library can't be had and is not rebuilt here. This one paints nothing: each call
 * only writes one line, "skinengine: <Function>" and its argument where it has one, to
 * standard error, or appends it to the file named by SKINENGINE_TRACE when that is set.
 * It accepts no key as a licence: every key is treated as unlicensed and only goes to the trace.
 * The Makefile beside it builds libskinengine.so, which Mono loads for DllImport("skinengine.dll").
 */
#include <stdio.h>
#include <stdlib.h>

typedef const char *(*SECallback)(int kind, int param1, int param2);

static void trace(const char *function, const char *argument)
{
	const char *path = getenv("SKINENGINE_TRACE");
	FILE *out = (path && *path) ? fopen(path, "a") : NULL;
	FILE *to = out ? out : stderr;

	if (argument)
		fprintf(to, "skinengine: %s %s\n", function, argument);
	else
		fprintf(to, "skinengine: %s\n", function);
	if (out)
		fclose(out);
	else
		fflush(stderr);
}

static void trace_int(const char *function, int value)
{
	char text[16];
	snprintf(text, sizeof text, "%d", value);
	trace(function, text);
}

void InitSkinEngine(void) { trace("InitSkinEngine", NULL); }
void FreeSkinEngine(void) { trace("FreeSkinEngine", NULL); }
void ApplySkinEngine(void) { trace("ApplySkinEngine", NULL); }
void DisableSkinEngine(void) { trace("DisableSkinEngine", NULL); }
void LoadSkinFromFile(const char *src) { trace("LoadSkinFromFile", src ? src : ""); }
void ChangeSkinHue(int value) { trace_int("ChangeSkinHue", value); }
void ChangeSkinLum(int value) { trace_int("ChangeSkinLum", value); }
/* The key is never checked against anything: the stand-in stays unlicensed whatever it gets. */
void ProvideLicenseKey(const char *key) { trace("ProvideLicenseKey", key ? key : ""); }
void SetSkinEngineCallback(SECallback callback) { trace("SetSkinEngineCallback", callback ? "set" : "null"); }
