# make test: builds both parts, the stand-ins in stubs/ and the tests, then runs the tests
#            (XUNIT_ARGS="-class Lorvera.Tests.X" runs one class).
# make run:  builds and starts Lorvera (under Xvfb when there is no display).
# make device [PORT=0] [PROTOCOL=1]: starts the thruster stand-in on /dev/ttyUSB$(PORT).
DOTNET_CLI_TELEMETRY_OPTOUT ?= 1
export DOTNET_CLI_TELEMETRY_OPTOUT
NUGET := $(shell dotnet nuget locals global-packages -l | sed 's/^[^/]*//')
XUNIT := $(NUGET)/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
NATIVE := $(CURDIR)/stubs/native
MONO := $(if $(DISPLAY),,xvfb-run -a -s "-screen 0 1400x900x24") env MONO_IOMAP=all \
	LD_LIBRARY_PATH=$(NATIVE) LD_PRELOAD=$(NATIVE)/libptyshim.so mono --debug
LORVERA := 001_Lorvera/src/bin/Debug/net48

.PHONY: build test run device
PORT ?= 0
PROTOCOL ?= 1
build: $(NATIVE)/libwinapi.so $(NATIVE)/libptyshim.so
	dotnet build tests/Lorvera.Tests/Lorvera.Tests.vbproj

$(NATIVE)/%.so: $(NATIVE)/%.c
	gcc -shared -fPIC -o $@ $< -ldl

test: build
	$(MONO) $(XUNIT) tests/Lorvera.Tests/bin/Debug/net48/Lorvera.Tests.dll $(XUNIT_ARGS)

run: build
	cd $(LORVERA) && $(MONO) Lorvera.exe

device: build
	mono stubs/Thruster/bin/Debug/net48/Thruster.exe $(PORT) $(PROTOCOL)
