# make test: builds both parts, the stand-ins in stubs/ and the tests, then runs the tests.
# make run:  builds and starts Lorvera (under Xvfb when there is no display).
DOTNET_CLI_TELEMETRY_OPTOUT ?= 1
export DOTNET_CLI_TELEMETRY_OPTOUT
NUGET := $(shell dotnet nuget locals global-packages -l | sed 's/^[^/]*//')
XUNIT := $(NUGET)/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
NATIVE := $(CURDIR)/stubs/native
MONO := MONO_IOMAP=all LD_LIBRARY_PATH=$(NATIVE) $(if $(DISPLAY),,xvfb-run -a -s "-screen 0 1400x900x24") mono --debug
LORVERA := 001_Lorvera/src/bin/Debug/net48

.PHONY: build test run
build: $(NATIVE)/libwinapi.so
	dotnet build tests/Lorvera.Tests/Lorvera.Tests.vbproj

$(NATIVE)/libwinapi.so: $(NATIVE)/winapi.c
	gcc -shared -fPIC -o $@ $<

test: build
	$(MONO) $(XUNIT) tests/Lorvera.Tests/bin/Debug/net48/Lorvera.Tests.dll

run: build
	cd $(LORVERA) && $(MONO) Lorvera.exe
