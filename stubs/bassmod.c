/*
 * Stand-in for bassmod.dll, which can't be had here: built as libbassmod.so
 * with only the entries that src/BassMod/BassModNative.vb binds. Loading and
 * the player are libxmp's. There is no sound device, so it outputs no sound;
 * it prints a line to stderr when a module starts playing and when it stops.
 */
#include <stdio.h>
#include <xmp.h>

static xmp_context ctx;
static int rate;

int BASSMOD_MusicIsActive(void)
{
	return ctx && xmp_get_player(ctx, XMP_PLAYER_STATE) == XMP_STATE_PLAYING;
}

int BASSMOD_MusicStop(void)
{
	if (!BASSMOD_MusicIsActive())
		return 0;
	xmp_end_player(ctx);
	fprintf(stderr, "bassmod stand-in: music stopped\n");
	return 1;
}

int BASSMOD_MusicPlay(void)
{
	struct xmp_module_info info;

	if (BASSMOD_MusicIsActive())
		return 1;
	if (!ctx || xmp_start_player(ctx, rate, 0) != 0)
		return 0;
	xmp_get_module_info(ctx, &info);
	fprintf(stderr, "bassmod stand-in: playing \"%s\" (%s), no sound device\n",
		info.mod->name, info.mod->type);
	return 1;
}

void BASSMOD_MusicFree(void)
{
	BASSMOD_MusicStop();
	if (ctx && xmp_get_player(ctx, XMP_PLAYER_STATE) == XMP_STATE_LOADED)
		xmp_release_module(ctx);
}

int BASSMOD_MusicLoad(int mem, void *file, int offset, int length, int flags)
{
	if (!ctx)
		return 0;
	BASSMOD_MusicFree();
	if (mem)
		return xmp_load_module_from_memory(ctx, (char *)file + offset, length) == 0;
	return xmp_load_module(ctx, file) == 0;
}

int BASSMOD_Init(int device, int freq, int flags)
{
	if (!ctx)
		ctx = xmp_create_context();
	rate = freq;
	return ctx != NULL;
}

void BASSMOD_Free(void)
{
	if (!ctx)
		return;
	BASSMOD_MusicFree();
	xmp_free_context(ctx);
	ctx = NULL;
}
